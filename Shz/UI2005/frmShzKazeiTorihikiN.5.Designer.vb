Partial Public Class frmShzKazeiTorihikiN
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShzTreePageBase
    '''<summary>
    '''Designerサポートに必要なメソッドです。コード エディタを使用してこのメソッドの内容を
    '''変更することはできません。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance151 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance152 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance153 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance185 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblKazeiTorihikiN = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNogyoSyotoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexPanel2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.JalnorexLine192 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine191 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine190 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine189 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.GridCellC2Label = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.GridCellB2Label = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.GridCellA2Label = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.GridCellC1Label = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.GridCellB1Label = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.GridCellA1Label = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLabel1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlKazeiTorihikiN = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.txtDoryokukonetuhiB = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtJigyoSyohiC = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine159 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine40 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine39 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine195 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine194 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblHanbaiKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine187 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine186 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine185 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine184 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine183 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine182 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine181 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine180 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine179 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine178 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine177 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine176 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine175 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine174 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine173 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine172 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine171 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine170 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine169 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine168 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine167 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine166 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine165 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKamokuName1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtKamokuName2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtKamokuName3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.JalnorexLine164 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine163 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine162 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtMiSeijyukuKajyuShunyuC = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblHi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShunyuKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine153 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine154 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKeihiTotalA = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine158 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine160 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine136 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine138 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine139 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine140 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine141 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKajuGyumaIkuseihiA = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtNosanTanaIgaiKimatuA = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtNosanTanaIgaiKishuA = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine142 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine143 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine144 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine145 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine146 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine147 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine148 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine149 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine150 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKeihiSyokeiC = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine133 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKeihiSyokeiB = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine134 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKeihiSyokeiA = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine135 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtZappiC = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine127 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtZappiB = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine128 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtZappiA = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine129 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKamoku3C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine130 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKamoku3B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine131 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKamoku3A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine132 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKamoku2C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine121 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKamoku2B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine122 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKamoku2A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine123 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKamoku1C = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine124 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKamoku1B = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine125 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKamoku1A = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine126 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine117 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine118 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKasidaorekinB = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine119 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKasidaorekinA = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine120 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtTotikairyohiC = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine114 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtTotikairyohiB = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine115 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtTotikairyohiA = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine116 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtTidaiTinsyakuryoC = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine111 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtTidaiTinsyakuryoB = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine112 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtTidaiTinsyakuryoA = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine113 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine107 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine108 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtRisiWaribikiryoB = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine109 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtRisiWaribikiryoA = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine110 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKojinhiC = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKojinhiB = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtKojinhiA = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtNidukuriuntinTesuryoC = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine104 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtNidukuriuntinTesuryoB = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine105 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtNidukuriuntinTesuryoA = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine106 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine100 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine101 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtGenkasyokyakuhiB = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine102 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtGenkasyokyakuhiA = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine103 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine98 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine99 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtNogyoKyosaiKakekinB = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine97 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtNogyoKyosaiKakekinA = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine96 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine92 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine93 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtSagyoiryohiC = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine94 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtSagyoiryohiA = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine95 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine89 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtDoryokukonetuhiC = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine90 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtDoryokukonetuhiA = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine91 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine84 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine85 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtShuzenhiC = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine86 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtShuzenhiA = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine87 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine80 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine81 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtSyozairyohiC = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine82 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtSyozairyohiA = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine83 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine76 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine77 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtNoyakuEiseihiC = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine78 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtNoyakuEiseihiA = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine79 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine74 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine75 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtNoguhiC = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine73 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtNoguhiA = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine72 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtSiryohiC = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine69 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtSiryohiB = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine70 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtSiryohiA = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine71 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtHiryohiC = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine66 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtHiryohiB = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine67 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtHiryohiA = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine68 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtMototikuhiC = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine65 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtMototikuhiB = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine64 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtMototikuhiA = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine63 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtShubyohiC = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtShubyohiB = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtShubyohiA = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine60 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine61 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine62 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtSozeikokaC = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtSozeikokaB = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtSozeikokaA = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine59 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine58 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine57 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.TransparentLabel35 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.TransparentLabel34 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.JalnorexLine55 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblKeihiTotal = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKajuGyumaIkuseihi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.TransparentLabel33 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.TransparentLabel32 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.TransparentLabel31 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.JalnorexLine51 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine52 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine53 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblNosanTanaIgaiKimatu = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNosanTanaIgaiKishu = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNosanTanaIgai = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKeihiSyokei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.TransparentRowNumberLabel24 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.TransparentLabel30 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblZappi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.TransparentLabel29 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.TransparentRowNumberLabel28 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.TransparentRowNumberLabel27 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.TransparentRowNumberLabel26 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblKasidaorekin = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.TransparentLabel25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblTotikairyohi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTidaiTinsyakuryo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.TransparentRowNumberLabel23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblRisiWaribikiryo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.TransparentRowNumberLabel22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.lblKojinhi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.TransparentRowNumberLabel21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.RowNumberLabel20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNidukuriuntinTesuryo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.RowNumberLabel19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblGenkasyokyakuhi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNogyoKyosaiKakekin = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.RowNumberLabel18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.RowNumberLabel17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblSagyoiryohi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.RowNumberLabel16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblDoryokukonetuhi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.RowNumberLabel15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShuzenhi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblSyozairyohi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.RowNumberLabel14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.RowNumberLabel13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNoyakuEiseihi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.RowNumberLabel12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNoguhi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblSiryohi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.RowNumberLabel11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.RowNumberLabel10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHiryohi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.RowNumberLabel9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblMototikuhi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.RowNumberLabel8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShubyohi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblSozeikoka = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKeihi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine38 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine37 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine36 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine35 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine34 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine33 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine32 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine31 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine27 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtShunyuTotalA = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtNosanTanaKimatsuA = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtNosanTanaKishuA = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtShunyuShoKeiC = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtShunyuShoKeiB = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtShunyuShoKeiA = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtZatsushunyuB = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtZatsushunyuA = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtZatsushunyuC = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtJigyoSyohiB = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtJigyoSyohiA = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKajiSyohiC = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtKajiSyohiA = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtHanbaiKingakuC = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtHanbaiKingakuB = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtHanbaiKingakuA = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine28 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine29 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine24 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine25 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine22 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine23 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine17 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblEnC = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblEnB = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblEnA = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.RowNumberLabel7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.RowNumberLabel6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.RowNumberLabel5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.RowNumberLabel4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.RowNumberLabel3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.RowNumberLabel2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.RowNumberLabel1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShunyuTotal = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNosanTanaKimatsu = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNosanTanaKishu = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNosanTana = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblShunyuShoKei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblMiSeijyukuKajyuShunyu = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblZatsushunyu = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblJigyoSyohi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKajiSyohi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine50 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine49 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine48 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine47 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine46 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine45 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine44 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine43 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine42 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine41 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine54 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblNo36 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel()
        Me.JalnorexLine56 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblSasihikiKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine151 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine152 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.txtSasihikiKingakuA = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine155 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine156 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine157 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexPanel1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.JalnorexLine2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine193 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine198 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine188 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.JalnorexLine196 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.gpbKoteiGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New System.Windows.Forms.Label()
        Me.JalnorexPanel2.SuspendLayout()
        Me.pnlKazeiTorihikiN.SuspendLayout()
        CType(Me.txtDoryokukonetuhiB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoSyohiC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamokuName1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamokuName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamokuName3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMiSeijyukuKajyuShunyuC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKeihiTotalA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKajuGyumaIkuseihiA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNosanTanaIgaiKimatuA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNosanTanaIgaiKishuA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKeihiSyokeiC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKeihiSyokeiB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKeihiSyokeiA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZappiC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZappiB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZappiA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamoku3C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamoku3B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamoku3A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamoku2C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamoku2B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamoku2A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamoku1C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamoku1B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKamoku1A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKasidaorekinB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKasidaorekinA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotikairyohiC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotikairyohiB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotikairyohiA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTidaiTinsyakuryoC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTidaiTinsyakuryoB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTidaiTinsyakuryoA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRisiWaribikiryoB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRisiWaribikiryoA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKojinhiC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKojinhiB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKojinhiA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNidukuriuntinTesuryoC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNidukuriuntinTesuryoB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNidukuriuntinTesuryoA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGenkasyokyakuhiB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGenkasyokyakuhiA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKyosaiKakekinB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNogyoKyosaiKakekinA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSagyoiryohiC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSagyoiryohiA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDoryokukonetuhiC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDoryokukonetuhiA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShuzenhiC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShuzenhiA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSyozairyohiC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSyozairyohiA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNoyakuEiseihiC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNoyakuEiseihiA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNoguhiC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNoguhiA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSiryohiC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSiryohiB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSiryohiA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHiryohiC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHiryohiB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHiryohiA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMototikuhiC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMototikuhiB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMototikuhiA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShubyohiC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShubyohiB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShubyohiA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSozeikokaC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSozeikokaB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSozeikokaA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShunyuTotalA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNosanTanaKimatsuA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNosanTanaKishuA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShunyuShoKeiC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShunyuShoKeiB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShunyuShoKeiA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZatsushunyuB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZatsushunyuA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZatsushunyuC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoSyohiB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoSyohiA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKajiSyohiC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKajiSyohiA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHanbaiKingakuC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHanbaiKingakuB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHanbaiKingakuA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSasihikiKingakuA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JalnorexPanel1.SuspendLayout()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKoteiGuide.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.Location = New System.Drawing.Point(726, 544)
        Me.btnAffirmation.TabIndex = 116
        '
        'lblKazeiTorihikiN
        '
        Appearance151.TextVAlignAsString = "Middle"
        Me.lblKazeiTorihikiN.Appearance = Appearance151
        Me.lblKazeiTorihikiN.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiTorihikiN.JustifyFull = True
        Me.lblKazeiTorihikiN.JustifyPaddingLeft = 5
        Me.lblKazeiTorihikiN.JustifyPaddingRight = 5
        Me.lblKazeiTorihikiN.Location = New System.Drawing.Point(321, 32)
        Me.lblKazeiTorihikiN.Name = "lblKazeiTorihikiN"
        Me.lblKazeiTorihikiN.Size = New System.Drawing.Size(208, 24)
        Me.lblKazeiTorihikiN.TabIndex = 69
        Me.lblKazeiTorihikiN.Text = "課税取引金額計算表"
        '
        'lblNogyoSyotoku
        '
        Appearance152.TextHAlignAsString = "Center"
        Appearance152.TextVAlignAsString = "Bottom"
        Me.lblNogyoSyotoku.Appearance = Appearance152
        Me.lblNogyoSyotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNogyoSyotoku.Location = New System.Drawing.Point(648, 51)
        Me.lblNogyoSyotoku.Name = "lblNogyoSyotoku"
        Me.lblNogyoSyotoku.Size = New System.Drawing.Size(104, 24)
        Me.lblNogyoSyotoku.TabIndex = 72
        Me.lblNogyoSyotoku.Text = "(農業所得用)"
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Controls.Add(Me.JalnorexLine192)
        Me.JalnorexPanel2.Controls.Add(Me.JalnorexLine191)
        Me.JalnorexPanel2.Controls.Add(Me.JalnorexLine190)
        Me.JalnorexPanel2.Controls.Add(Me.JalnorexLine189)
        Me.JalnorexPanel2.Controls.Add(Me.GridCellC2Label)
        Me.JalnorexPanel2.Controls.Add(Me.GridCellB2Label)
        Me.JalnorexPanel2.Controls.Add(Me.GridCellA2Label)
        Me.JalnorexPanel2.Controls.Add(Me.GridCellC1Label)
        Me.JalnorexPanel2.Controls.Add(Me.GridCellB1Label)
        Me.JalnorexPanel2.Controls.Add(Me.GridCellA1Label)
        Me.JalnorexPanel2.Controls.Add(Me.lblKamoku)
        Me.JalnorexPanel2.Controls.Add(Me.JalnorexLabel1)
        Me.JalnorexPanel2.Location = New System.Drawing.Point(48, 78)
        Me.JalnorexPanel2.Name = "JalnorexPanel2"
        Me.JalnorexPanel2.Size = New System.Drawing.Size(708, 50)
        Me.JalnorexPanel2.TabIndex = 73
        '
        'JalnorexLine192
        '
        Me.JalnorexLine192.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine192.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine192.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine192.LineWidth = 2
        Me.JalnorexLine192.Location = New System.Drawing.Point(706, 2)
        Me.JalnorexLine192.Name = "JalnorexLine192"
        Me.JalnorexLine192.Size = New System.Drawing.Size(2, 51)
        Me.JalnorexLine192.TabIndex = 1242
        Me.JalnorexLine192.TabStop = False
        '
        'JalnorexLine191
        '
        Me.JalnorexLine191.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine191.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine191.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VERTICAL
        Me.JalnorexLine191.LineWidth = 2
        Me.JalnorexLine191.Location = New System.Drawing.Point(0, 1)
        Me.JalnorexLine191.Name = "JalnorexLine191"
        Me.JalnorexLine191.Size = New System.Drawing.Size(2, 51)
        Me.JalnorexLine191.TabIndex = 1241
        Me.JalnorexLine191.TabStop = False
        '
        'JalnorexLine190
        '
        Me.JalnorexLine190.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine190.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine190.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HORIZON
        Me.JalnorexLine190.LineWidth = 2
        Me.JalnorexLine190.Location = New System.Drawing.Point(0, 48)
        Me.JalnorexLine190.Name = "JalnorexLine190"
        Me.JalnorexLine190.Size = New System.Drawing.Size(712, 2)
        Me.JalnorexLine190.TabIndex = 1240
        Me.JalnorexLine190.TabStop = False
        '
        'JalnorexLine189
        '
        Me.JalnorexLine189.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine189.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine189.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.HORIZON
        Me.JalnorexLine189.LineWidth = 2
        Me.JalnorexLine189.Location = New System.Drawing.Point(1, 0)
        Me.JalnorexLine189.Name = "JalnorexLine189"
        Me.JalnorexLine189.Size = New System.Drawing.Size(710, 2)
        Me.JalnorexLine189.TabIndex = 1239
        Me.JalnorexLine189.TabStop = False
        '
        'GridCellC2Label
        '
        Appearance153.TextHAlignAsString = "Center"
        Appearance153.TextVAlignAsString = "Bottom"
        Me.GridCellC2Label.Appearance = Appearance153
        Me.GridCellC2Label.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.GridCellC2Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GridCellC2Label.Location = New System.Drawing.Point(572, 25)
        Me.GridCellC2Label.Name = "lblC2"
        Me.GridCellC2Label.Size = New System.Drawing.Size(104, 24)
        Me.GridCellC2Label.TabIndex = 871
        Me.GridCellC2Label.Text = "課税取引金額"
        '
        'GridCellB2Label
        '
        Appearance117.TextVAlignAsString = "Top"
        Me.GridCellB2Label.Appearance = Appearance117
        Me.GridCellB2Label.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.GridCellB2Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GridCellB2Label.Location = New System.Drawing.Point(400, 21)
        Me.GridCellB2Label.Name = "lblB2"
        Me.GridCellB2Label.Size = New System.Drawing.Size(128, 25)
        Me.GridCellB2Label.TabIndex = 870
        Me.GridCellB2Label.Text = "Ａのうち課税取引にならないもの"
        '
        'GridCellA2Label
        '
        Appearance114.TextHAlignAsString = "Center"
        Appearance114.TextVAlignAsString = "Bottom"
        Me.GridCellA2Label.Appearance = Appearance114
        Me.GridCellA2Label.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.GridCellA2Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GridCellA2Label.Location = New System.Drawing.Point(243, 26)
        Me.GridCellA2Label.Name = "lblA2"
        Me.GridCellA2Label.Size = New System.Drawing.Size(104, 22)
        Me.GridCellA2Label.TabIndex = 869
        Me.GridCellA2Label.Text = "決　算　額"
        '
        'GridCellC1Label
        '
        Appearance111.BorderColor = System.Drawing.Color.Black
        Appearance111.TextHAlignAsString = "Center"
        Appearance111.TextVAlignAsString = "Top"
        Me.GridCellC1Label.Appearance = Appearance111
        Me.GridCellC1Label.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.GridCellC1Label.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridCellC1Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GridCellC1Label.Location = New System.Drawing.Point(543, 0)
        Me.GridCellC1Label.Name = "lblC1"
        Me.GridCellC1Label.Size = New System.Drawing.Size(167, 51)
        Me.GridCellC1Label.TabIndex = 868
        Me.GridCellC1Label.Text = "Ｃ（Ａ－Ｂ）"
        '
        'GridCellB1Label
        '
        Appearance112.BorderColor = System.Drawing.Color.Black
        Appearance112.TextHAlignAsString = "Right"
        Appearance112.TextVAlignAsString = "Top"
        Me.GridCellB1Label.Appearance = Appearance112
        Me.GridCellB1Label.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.GridCellB1Label.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridCellB1Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GridCellB1Label.Location = New System.Drawing.Point(380, 0)
        Me.GridCellB1Label.Name = "lblB1"
        Me.GridCellB1Label.Size = New System.Drawing.Size(164, 51)
        Me.GridCellB1Label.TabIndex = 867
        Me.GridCellB1Label.Text = "Ｂ"
        '
        'GridCellA1Label
        '
        Appearance113.BorderColor = System.Drawing.Color.Black
        Appearance113.TextHAlignAsString = "Right"
        Appearance113.TextVAlignAsString = "Top"
        Me.GridCellA1Label.Appearance = Appearance113
        Me.GridCellA1Label.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.GridCellA1Label.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridCellA1Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GridCellA1Label.Location = New System.Drawing.Point(217, 1)
        Me.GridCellA1Label.Name = "lblA1"
        Me.GridCellA1Label.Size = New System.Drawing.Size(164, 48)
        Me.GridCellA1Label.TabIndex = 866
        Me.GridCellA1Label.Text = "Ａ"
        '
        'lblKamoku
        '
        Appearance110.BorderColor = System.Drawing.Color.Black
        Appearance110.TextHAlignAsString = "Center"
        Appearance110.TextVAlignAsString = "Middle"
        Me.lblKamoku.Appearance = Appearance110
        Me.lblKamoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKamoku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKamoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKamoku.Location = New System.Drawing.Point(0, 1)
        Me.lblKamoku.Name = "lblKamoku"
        Me.lblKamoku.Size = New System.Drawing.Size(218, 51)
        Me.lblKamoku.TabIndex = 865
        Me.lblKamoku.Text = "科　　　　目"
        '
        'JalnorexLabel1
        '
        Appearance185.TextHAlignAsString = "Center"
        Appearance185.TextVAlignAsString = "Bottom"
        Me.JalnorexLabel1.Appearance = Appearance185
        Me.JalnorexLabel1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel1.Location = New System.Drawing.Point(568, 24)
        Me.JalnorexLabel1.Name = "JalnorexLabel1"
        Me.JalnorexLabel1.Size = New System.Drawing.Size(104, 24)
        Me.JalnorexLabel1.TabIndex = 871
        Me.JalnorexLabel1.Text = "課税取引金額"
        '
        'pnlKazeiTorihikiN
        '
        Me.pnlKazeiTorihikiN.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlKazeiTorihikiN.AutoScroll = True
        Me.pnlKazeiTorihikiN.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtDoryokukonetuhiB)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.txtJigyoSyohiC)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine159)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine40)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine39)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine195)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine194)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.lblHanbaiKingaku)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine187)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine186)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine185)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine184)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine183)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine182)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine181)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine180)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine179)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine178)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine177)
        Me.pnlKazeiTorihikiN.Controls.Add(Me.JalnorexLine176)

        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
        Me.InitializeComponentPart10()
        Me.InitializeComponentPart11()
        Me.InitializeComponentPart12()
        Me.InitializeComponentPart13()
        Me.InitializeComponentPart14()
    End Sub
End Class
