<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.0.5")>
Partial Class frmShzKazeiTorihikiF
    Inherits Shz.UI2005.frmShzTreePageBase

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblKazeiTorihikiF As Framework.UI.JalnorexLabel
    Friend WithEvents lblFudosanSyotoku As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexPanel2 As Framework.UI.JalnorexPanel
    Friend WithEvents lblC2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblB2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblA2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblC1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblB1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblA1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKamoku As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine2 As Framework.UI.JalnorexLine
    Friend WithEvents pnlKazeiTorihikiN As Framework.UI.JalnorexPanel
    Friend WithEvents lblHi As Framework.UI.JalnorexLabel
    Friend WithEvents lblKei As Framework.UI.JalnorexLabel
    Friend WithEvents lblShunyuKingaku As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine69 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine70 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine71 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine66 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine67 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine68 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine65 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine64 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine63 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine61 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine62 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine59 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine58 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine57 As Framework.UI.JalnorexLine
    Friend WithEvents lblKeihiTotal As Framework.UI.JalnorexLabel
    Friend WithEvents lblGenkasyokyakuhi As Framework.UI.JalnorexLabel
    Friend WithEvents lblShuzenhi As Framework.UI.JalnorexLabel
    Friend WithEvents ItemNumberLabel14 As Framework.UI.JalnorexLabel
    Friend WithEvents ItemNumberLabel13 As Framework.UI.JalnorexLabel
    Friend WithEvents ItemNumberLabel12 As Framework.UI.JalnorexLabel
    Friend WithEvents ItemNumberLabel11 As Framework.UI.JalnorexLabel
    Friend WithEvents ItemNumberLabel10 As Framework.UI.JalnorexLabel
    Friend WithEvents ItemNumberLabel9 As Framework.UI.JalnorexLabel
    Friend WithEvents ItemNumberLabel8 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSozeikoka As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine21 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine19 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine17 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine15 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine13 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine7 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine4 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine1 As Framework.UI.JalnorexLine
    Friend WithEvents ItemNumberLabel7 As Framework.UI.JalnorexLabel
    Friend WithEvents ItemNumberLabel6 As Framework.UI.JalnorexLabel
    Friend WithEvents ItemNumberLabel5 As Framework.UI.JalnorexLabel
    Friend WithEvents ItemNumberLabel4 As Framework.UI.JalnorexLabel
    Friend WithEvents ItemNumberLabel3 As Framework.UI.JalnorexLabel
    Friend WithEvents ItemNumberLabel2 As Framework.UI.JalnorexLabel
    Friend WithEvents ItemNumberLabel1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblShunyuTotal As Framework.UI.JalnorexLabel
    Friend WithEvents lblKosinryo As Framework.UI.JalnorexLabel
    Friend WithEvents lblTintairyo As Framework.UI.JalnorexLabel
    Friend WithEvents lblSongaiHokenryo As Framework.UI.JalnorexLabel
    Friend WithEvents lblTidaiYatin As Framework.UI.JalnorexLabel
    Friend WithEvents lblKyuryoTingin As Framework.UI.JalnorexLabel
    Friend WithEvents lblHitsuyoKeihi As Framework.UI.JalnorexLabel
    Friend WithEvents lblYo As Framework.UI.JalnorexLabel
    Friend WithEvents lblHitsu As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine88 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine89 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine86 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine87 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine10 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine84 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine85 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine83 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine100 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine101 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine102 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine103 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine5 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine6 As Framework.UI.JalnorexLine
    Friend WithEvents lblKariirekinRisi As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine8 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine9 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine26 As Framework.UI.JalnorexLine
    Friend WithEvents lblSonotakeihi As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine133 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine134 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine135 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine11 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexPanel1 As Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine151 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine155 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine152 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine156 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine157 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine161 As Framework.UI.JalnorexLine
    Friend WithEvents ItemNumberLabel15 As Framework.UI.JalnorexLabel
    Friend WithEvents txtTidaiYatinA As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtGenkasyokyakuhiB As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtGenkasyokyakuhiA As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSongaiHokenryoB As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSongaiHokenryoA As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShuzenhiC As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShuzenhiA As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKamokuName1 As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtKamokuName2 As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtKyuryoTinginA As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKariirekinRisiA As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSozeikokaC As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSozeikokaB As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSozeikokaA As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShunyuTotalC As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShunyuTotalB As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShunyuTotalA As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKosinryoB As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKosinryoC As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKosinryoA As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTintairyoC As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTintairyoB As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTintairyoA As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblEnB As Framework.UI.JalnorexLabel
    Friend WithEvents lblEnA As Framework.UI.JalnorexLabel
    Friend WithEvents txtSasihikiKingaku2A As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHitsuyoKeihiTotalC As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHitsuyoKeihiTotalB As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHitsuyoKeihiTotalA As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSonotakeihiC As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSonotakeihiB As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSonotakeihiA As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKamoku2C As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKamoku2B As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKamoku2A As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKamoku1B As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKamoku1C As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKamoku1A As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblEnC As Framework.UI.JalnorexLabel
    Friend WithEvents lblSasihikiKingaku As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine14 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine16 As Framework.UI.JalnorexLine
    Friend WithEvents txtKyuryoTinginC As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKyuryoTinginB As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTidaiYatinC As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTidaiYatinB As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKariirekinRisiB As Framework.UI.JalnorexNumericEditor
    Friend WithEvents gpbKoteiGuide As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As System.Windows.Forms.Label
    Friend WithEvents lblKenrikin As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine18 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine20 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine22 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine23 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine24 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine25 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine27 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine12 As Framework.UI.JalnorexLine
End Class
