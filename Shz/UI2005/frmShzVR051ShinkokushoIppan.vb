<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmShzVR051ShinkokushoIppan
    Inherits frmShz8PerTreePageBase

    'Windows フォーム デザイナーで必要
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Index 0 of the 工事進行基準 pair. Its CheckedChanged event and that of chkKojiShinkoKijunMuko both
    ''' run KojiShinkoKijunTekiyoCheckedChanged. That handler passes both boxes and the sender to
    ''' CheckEditorCheckedChangeAsRadioButton, so the 有 and 無 boxes act as one choice.
    ''' </summary>
    Friend WithEvents chkKojiShinkoKijunYuko As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    ''' <summary>
    ''' Index 1 of the 延べ払基準 pair in NobebaraiKijunTekiyoCheckedChanged, even though it is declared
    ''' before its 有 partner. The array built in that handler decides which box sits at which index,
    ''' not the order of declarations here.
    ''' </summary>
    Friend WithEvents chkNobebaraiKijunMuko As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    ''' <summary>
    ''' Index 0 of the 延べ払基準 pair. Both boxes' CheckedChanged events name this field in one Handles
    ''' clause, so renaming it means renaming it there and in the array that handler builds.
    ''' </summary>
    Friend WithEvents chkNobebaraiKijunYuko As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents txtYubinkyokuName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents JalnorexLine72 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblKozaBango As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblYokinName As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents cboShitenKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    ''' <summary>
    ''' Written by cboBankName_SelectedIndexChanged with the ShitenName of the first bank row whose
    ''' BankID matches the selected bank. That write replaces whatever the user typed. It is skipped
    ''' while the screen is still loading or when no bank item is selected.
    ''' </summary>
    Friend WithEvents txtShitenName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents cboBankKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Friend WithEvents lblSankoJiko As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblGenkinShugi2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKojiShinkoKijun2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNobebaraiKijun2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFukijiko As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokurei3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblGenkinShugi1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKojiShinkoKijun1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNobebaraiKijun1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKappuKijun1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine25 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblYubinkyokuName2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Index 1 of the 割賦基準 pair. Its CheckedChanged shares KappuKijunTekiyoCheckBoxCheckedChanged
    ''' with chkKappuKijunYuko, and that handler gives both boxes and the sender to
    ''' CheckEditorCheckedChangeAsRadioButton.
    ''' </summary>
    Friend WithEvents chkKappuKijunMuko As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    ''' <summary>
    ''' Index 0 of the 割賦基準 pair. The same handler runs whichever of the two boxes changes, and the
    ''' sender tells the shared routine which one the change came from.
    ''' </summary>
    Friend WithEvents chkKappuKijunYuko As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents lblKappuKijun2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents pnlLeft2 As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents lblIppanKingaku26No As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblIppanKingaku26x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine23 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine24 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine48 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblMimotoKakunin As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblMimotoKakunin11 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblMimotoKakunin1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtHojinNumber As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblHojinKojinNumberFuyou As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKojinNumberStatus As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Both telephone fields use JalnorexTelEditor rather than a text editor, so their values come
    ''' from that control's members.
    ''' </summary>
    Friend WithEvents txtNozeichiTel As Jalnorex.Ixvorio.Framework.UI.JalnorexTelEditor
    Friend WithEvents pnlZeirishiOin As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents lblZeirishi2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtZeirishiTel As Jalnorex.Ixvorio.Framework.UI.JalnorexTelEditor
    Friend WithEvents txtZeirishiName As Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtJimushoName As Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents lblZeirishi1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeirishiTel1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNozeichiTel2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeirishiTel2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine105 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine17 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine32 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine61 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblTitle1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblTitle2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtIppanKingaku26 As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents pnlZeirishiho As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine26 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine20 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine18 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine21 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblZeirishiho33Jo2x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine54 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblZeirishiho30Jo2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeirishiho30Jo1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeirishiho33Jo2x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' This field and the next one are JalnorexResultComboEditor controls even though they carry
    ''' the txt prefix. Code that handles them must use the combo editor's members, not a text
    ''' editor's.
    ''' </summary>
    Friend WithEvents txtZeirishiho33Jo2Kbn As Jalnorex.Ixvorio.Framework.UI.JalnorexResultComboEditor
    Friend WithEvents txtZeirishiho30JoKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexResultComboEditor
    Friend WithEvents pnlNobebaraiKijun As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents pnlKappuKijun As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents pnlTokurei As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    ''' <summary>
    ''' This field is named pnlkGenkinShugi, with the extra k. Any reference to it must use that
    ''' exact spelling.
    ''' </summary>
    Friend WithEvents pnlkGenkinShugi As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents pnlKojiShinkoKijun As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents pnlKojoZeigaku As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents chkKozaDoiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents pnlTsuchiKiboKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents chkTsuchiKiboKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents JalnorexLine58 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine59 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine62 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine60 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine80 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine56 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblKozaDoiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine64 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine84 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine63 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine65 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    ''' <summary>
    ''' Second furigana line of the taxpayer address. When the address source radio changes, it is
    ''' queued in m_overWriteControler with three values: its current DBValue, the chosen record's
    ''' NAddressFurigana2 or NDaihyoshaAddressFurigana2, and its own IsOverWrite flag.
    ''' </summary>
    Friend WithEvents txtNozeichiAddressFurigana2 As Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
    ''' <summary>
    ''' First furigana line. Its overwrite flag is paired with txtNozeichiAddressFurigana2. When the
    ''' user toggles either flag, NozeichiAddressFuriganaOverWriteCheckedChanged moves focus to the
    ''' other editor, calls ChangeOverWrite, and then moves focus back, so both flags end up equal.
    ''' </summary>
    Friend WithEvents txtNozeichiAddressFurigana1 As Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents JalnorexLine67 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblZipCodeKigo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine68 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    ''' <summary>
    ''' This radio button is the only one declared with the Niwaritokurei name. No second option
    ''' field with that name exists in this class.
    ''' </summary>
    Friend WithEvents optNiwaritokureiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents JalnorexLine30 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblNiwaritokureiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNozeichiAddressFurigana As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine57 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine55 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine66 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine83 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine82 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine79 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine81 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine85 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine86 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblZeimushoShoriran As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The postal code is a JalnorexResultMaskedEdit, unlike the other taxpayer fields, which are
    ''' text editors.
    ''' </summary>
    Friend WithEvents txtNozeichiYubin As Jalnorex.Ixvorio.Framework.UI.JalnorexResultMaskedEdit
    Friend WithEvents JalnorexLine87 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine91 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine90 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine89 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine88 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine92 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine93 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine94 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine95 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine99 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblYago3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblDaihyoshaName3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

    ''' <summary>上書き制御</summary>
    Private m_overWriteControler As New ShzOverWriteControler(Me)
    '初期描画が完了したかを宣言
    Private m_isFinishedLoading As Boolean
    '事前に選択されていた控除税額の計算フラグを宣言
    Private m_beforeSelectedKoujoZeigakuCalc As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton

    ''' <summary>
    ''' These two plain String fields start as Nothing, not as an empty string. They are separate
    ''' from the txtJimushoName and txtZeirishiName editors, so changing an editor's text does not
    ''' change these fields, and changing these fields does not change the editors.
    ''' </summary>
    Private jimushoName As String
    Private zeirishiName As String
End Class
