#Region "インポート"
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Library
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Report
Imports Jalnorex.Ixvorio.Shz.UI2005.ServiceGateway
Imports Jalnorex.Ixvorio.Shz.Data2005
#End Region

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("10.2.2")>
Partial Public Class frmShz6ShuShinkokushoKani
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

#Region " Windows フォーム デザイナで生成されたコード "
    ''' <summary>
    ''' Designer container for non-visual components. Anything added to it is disposed when the
    ''' container is disposed, so a component placed here needs no separate Dispose call.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Private WithEvents fields can be reached only from this class, including every part of
    ''' this partial class. They can be renamed without affecting other types, but not without
    ''' updating the other partial parts.
    ''' </summary>
    Private WithEvents JalnorexLine55 As Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine58 As Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine57 As Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine62 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' None of the fields from here down to lblZeimushoShoriran is an editor, so PageCheck reads
    ''' nothing from them. Changing them affects only what the page shows.
    ''' </summary>
    Private WithEvents pnlZeimushoShoriran As Framework.UI.JalnorexPanel
    Private WithEvents lblSeiriCode2 As Framework.UI.JalnorexLabel
    Private WithEvents lblKbn32 As Framework.UI.JalnorexLabel
    Private WithEvents lblKbn31 As Framework.UI.JalnorexLabel
    Private WithEvents lblKbn22 As Framework.UI.JalnorexLabel
    Private WithEvents lblKbn21 As Framework.UI.JalnorexLabel
    Private WithEvents lblKbn12 As Framework.UI.JalnorexLabel
    Private WithEvents lblKbn11 As Framework.UI.JalnorexLabel
    Private WithEvents lblSodan2 As Framework.UI.JalnorexLabel
    Private WithEvents lblSodan1 As Framework.UI.JalnorexLabel
    Private WithEvents lblShidoDate2 As Framework.UI.JalnorexLabel
    Private WithEvents lblShidoDate1 As Framework.UI.JalnorexLabel
    Private WithEvents lblShoryakuDate2 As Framework.UI.JalnorexLabel
    Private WithEvents lblKakunin2 As Framework.UI.JalnorexLabel
    Private WithEvents lblTsushinHidukeran2 As Framework.UI.JalnorexLabel
    Private WithEvents lblShoryakuDate1 As Framework.UI.JalnorexLabel
    Private WithEvents lblKakunin1 As Framework.UI.JalnorexLabel
    Private WithEvents lblTsushinHidukeran1 As Framework.UI.JalnorexLabel
    Private WithEvents lblKyokuShitei2 As Framework.UI.JalnorexLabel
    Private WithEvents lblChoShitei2 As Framework.UI.JalnorexLabel
    Private WithEvents lblShido2 As Framework.UI.JalnorexLabel
    Private WithEvents lblShinkokuKbn2 As Framework.UI.JalnorexLabel
    Private WithEvents lblKyokuShitei1 As Framework.UI.JalnorexLabel
    Private WithEvents lblChoShitei1 As Framework.UI.JalnorexLabel
    Private WithEvents lblShido1 As Framework.UI.JalnorexLabel
    Private WithEvents lblShinkokuDate2 As Framework.UI.JalnorexLabel
    Private WithEvents lblIchirenCode2 As Framework.UI.JalnorexLabel
    Private WithEvents lblShinkokuKbn1 As Framework.UI.JalnorexLabel
    Private WithEvents lblShinkokuDate1 As Framework.UI.JalnorexLabel
    Private WithEvents lblSeiriCode1 As Framework.UI.JalnorexLabel
    Private WithEvents lblYohi As Framework.UI.JalnorexLabel
    Private WithEvents lblShokan As Framework.UI.JalnorexLabel
    Private WithEvents lblIchirenCode1 As Framework.UI.JalnorexLabel
    Private WithEvents lblZeimushoShoriran As Framework.UI.JalnorexLabel
    Private WithEvents JalnorexLine61 As Framework.UI.JalnorexLine
    Private WithEvents pnlRangaiUpper As Framework.UI.JalnorexPanel
    Private WithEvents lblRangaiUpper2 As Framework.UI.JalnorexLabel
    Private WithEvents JalnorexLine51 As Framework.UI.JalnorexLine
    Private WithEvents lblRangaiUpper1 As Framework.UI.JalnorexLabel
    Private WithEvents JalnorexLine52 As Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine53 As Framework.UI.JalnorexLine
    Private WithEvents pnlRangaiLower As Framework.UI.JalnorexPanel
    Private WithEvents lblRangaiLower2 As Framework.UI.JalnorexLabel
    Private WithEvents JalnorexLine50 As Framework.UI.JalnorexLine
    Private WithEvents lblRangaiLower1 As Framework.UI.JalnorexLabel
    Private WithEvents JalnorexLine31 As Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine49 As Framework.UI.JalnorexLine
    Private WithEvents pnlNozeiInfo As Framework.UI.JalnorexPanel
    Private WithEvents pnlNozeichiAddressInyoMoto As Framework.UI.JalnorexPanel
    Private WithEvents optNozeichiAddressInyoMotoKbn1 As Framework.UI.JalnorexRadioButton
    Private WithEvents optNozeichiAddressInyoMotoKbn0 As Framework.UI.JalnorexRadioButton
    Private WithEvents lblNozeichiAddressInyoMoto As Framework.UI.JalnorexLabel
    Private WithEvents lblKeiriTantoshaName1 As Framework.UI.JalnorexLabel
    Private WithEvents lblKeiriTantoshaName2 As Framework.UI.JalnorexLabel
    Private WithEvents JalnorexLine3 As Framework.UI.JalnorexLine
    Private WithEvents lblDaihyoshaName2 As Framework.UI.JalnorexLabel
    Private WithEvents lblDaihyoshaName1 As Framework.UI.JalnorexLabel
    Private WithEvents JalnorexLine1 As Framework.UI.JalnorexLine
    Private WithEvents lblYago2 As Framework.UI.JalnorexLabel
    Private WithEvents lblYago1 As Framework.UI.JalnorexLabel
    Private WithEvents lblNozeichiTel As Framework.UI.JalnorexLabel
    Private WithEvents lblNozeichi2 As Framework.UI.JalnorexLabel
    Private WithEvents lblNozeichi1 As Framework.UI.JalnorexLabel
    Private WithEvents lblZeimuShochoName As Framework.UI.JalnorexLabel
    Private WithEvents JalnorexLine2 As Framework.UI.JalnorexLine
    Private WithEvents pnlNengappi As Framework.UI.JalnorexPanel
    ''' <summary>
    ''' The interim period these captions describe is driven by cboShinkokusho. Codes "1" and "3"
    ''' disable both interim editors and set them to DBNull, so PageCheck skips the interim check.
    ''' Codes "2" and "4" re-enable them, leave them empty, and reset txtKaniKingaku17.IsOverWrite.
    ''' When both ends are filled, To must be later than From and earlier than From plus one year. A
    ''' To equal to From fails, and so does a To exactly one year after From.
    ''' </summary>
    Private WithEvents lblChukanShinkokuKikan3 As Framework.UI.JalnorexLabel
    Private WithEvents lblChukanShinkokuKikan2 As Framework.UI.JalnorexLabel
    Private WithEvents lblChukanShinkokuKikan1 As Framework.UI.JalnorexLabel
    Private WithEvents lblToChukanShinkokuKikan As Framework.UI.JalnorexLabel
    Private WithEvents lblFromChukanShinkokuKikan As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' PageCheck checks the taxable period first. An empty From fails with ERROR_TOKAZEIKIKAN and
    ''' focuses the From editor. Otherwise To must be filled, later than From and earlier than From
    ''' plus one year, and a failure there shows the same message but focuses To. The first failure
    ''' stops the checks, so the interim period is validated only after the taxable period passes.
    ''' </summary>
    Private WithEvents lblToKazeiKikan As Framework.UI.JalnorexLabel
    Private WithEvents lblFromKazeiKikan As Framework.UI.JalnorexLabel
    Private WithEvents lblTitle As Framework.UI.JalnorexLabel
    Private WithEvents lblTitle2 As Framework.UI.JalnorexLabel
    Private WithEvents pnlRight As Framework.UI.JalnorexPanel
    ''' <summary>
    ''' Both parts of this caption are JalnorexTransparentLabel, while most captions in this form
    ''' are JalnorexLabel. Code that finds captions by type has to test for both classes.
    ''' </summary>
    Private WithEvents lbl1718Uchiwake2 As Framework.UI.JalnorexTransparentLabel
    Private WithEvents lbl1718Uchiwake1 As Framework.UI.JalnorexTransparentLabel
    Private WithEvents JalnorexLine70 As Framework.UI.JalnorexLine
    Private WithEvents lblTokurei2 As Framework.UI.JalnorexLabel
    Private WithEvents JalnorexLine78 As Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine77 As Framework.UI.JalnorexLine
    Private WithEvents lblChihoShohizei As Framework.UI.JalnorexLabel
    Private WithEvents lblYen2 As Framework.UI.JalnorexLabel
    Private WithEvents JalnorexLine75 As Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine76 As Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine73 As Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine74 As Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine72 As Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine71 As Framework.UI.JalnorexLine
    Private WithEvents lblShohizeigaku As Framework.UI.JalnorexLabel
    Private WithEvents lblKazeiHyojungaku As Framework.UI.JalnorexLabel
    Private WithEvents lblYen1 As Framework.UI.JalnorexLabel
    Private WithEvents lblSenYen7 As Framework.UI.JalnorexLabel
    Private WithEvents lblBango37 As Framework.UI.JalnorexLabel
    Private WithEvents lblTokurei1 As Framework.UI.JalnorexLabel
    Private WithEvents lblBangoSpace3 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The bank name, deposit type, branch name and branch/bank kind fields are Private, while
    ''' the account number, post office name and deposit numbers are Friend. Only the Friend
    ''' ones are reachable from elsewhere in the assembly, so check assembly references before
    ''' narrowing any of those.
    ''' </summary>
    Private WithEvents cboBankName As Framework.UI.JalnorexComboEditor
    Private WithEvents lblYubinkyokuName1 As Framework.UI.JalnorexLabel
    Private WithEvents lblYokinNo1 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' cboBankName_SelectedIndexChanged fills this combo only after loading has finished and a bank
    ''' row with the selected BankID exists. A trailing 預金 is cut from the row's deposit type, so
    ''' 普通預金 arrives as 普通. A value without that suffix, such as 当座, is copied unchanged.
    ''' </summary>
    Private WithEvents cboYokinName As Framework.UI.JalnorexComboEditor
    Private WithEvents lblYokinName As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The bank handler copies ShitenName from the first matching bank row into this editor. When
    ''' no row matches, the editor keeps whatever was typed or loaded before.
    ''' </summary>
    Private WithEvents txtShitenName As Framework.UI.JalnorexTextEditor
    ''' <summary>
    ''' The bank handler sets only the branch name, the deposit type and the account number. It
    ''' leaves these two kind combos as they were, so choosing a different bank does not reset them.
    ''' </summary>
    Private WithEvents cboShitenKbn As Framework.UI.JalnorexComboEditor
    Private WithEvents cboBankKbn As Framework.UI.JalnorexComboEditor
    Private WithEvents JalnorexLine25 As Framework.UI.JalnorexLine
    Private WithEvents lblUchiwakeKbn63P2 As Framework.UI.JalnorexLabel
    Private WithEvents lblUchiwakeKbn4P2 As Framework.UI.JalnorexLabel
    Private WithEvents lblUchiwakeKbn2 As Framework.UI.JalnorexLabel
    Private WithEvents lblUchiwakeKbn63P1 As Framework.UI.JalnorexLabel
    Private WithEvents lblUchiwakeKbn4P1 As Framework.UI.JalnorexLabel
    Private WithEvents lblUchiwakeKbn3P As Framework.UI.JalnorexLabel
    Private WithEvents lblUchiwakeKbn1 As Framework.UI.JalnorexLabel
    Private WithEvents lbl12Uchiwake As Framework.UI.JalnorexLabel
    Private WithEvents lblSenYen5 As Framework.UI.JalnorexLabel
    Private WithEvents lblSenYen4 As Framework.UI.JalnorexLabel
    Private WithEvents lblSenYen3 As Framework.UI.JalnorexLabel
    Private WithEvents lblSenYen2 As Framework.UI.JalnorexLabel
    Private WithEvents lblSenYen6 As Framework.UI.JalnorexLabel
    Private WithEvents lblSenYen1 As Framework.UI.JalnorexLabel
    Private WithEvents JalnorexLine65 As Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine64 As Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine63 As Framework.UI.JalnorexLine
    Private WithEvents lblKampuKinyu2 As Framework.UI.JalnorexLabel
    Private WithEvents lblKampuKinyu1 As Framework.UI.JalnorexLabel
    Private WithEvents lblKampuKinyu3 As Framework.UI.JalnorexLabel
    Private WithEvents lblYubinkyokuName2 As Framework.UI.JalnorexLabel
    Private WithEvents lblZeimushoSeiri3 As Framework.UI.JalnorexLabel
    Private WithEvents lblZeimushoSeiri2 As Framework.UI.JalnorexLabel
    Private WithEvents lblZeimushoSeiri1 As Framework.UI.JalnorexLabel
    Private WithEvents JalnorexLine60 As Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine59 As Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine54 As Framework.UI.JalnorexLine
    Private WithEvents lblHaifun As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Each CheckedChanged handler in the .4 part is bound with Handles, and Handles needs a
    ''' WithEvents field. Dropping WithEvents from any of these check editors stops that part from
    ''' compiling.
    ''' </summary>
    Private WithEvents chkTokureiMuko As Framework.UI.JalnorexCheckEditor
    Private WithEvents chkTokureiYuko As Framework.UI.JalnorexCheckEditor
    Private WithEvents chkGenkinShugiMuko As Framework.UI.JalnorexCheckEditor
    Private WithEvents chkGenkinShugiYuko As Framework.UI.JalnorexCheckEditor
    ''' <summary>
    ''' Each handler acts only when its own box turns True. For example, with Yuko checked, checking
    ''' Muko leaves Muko True and Yuko False. Unchecking Muko afterwards leaves both False, a state
    ''' the handlers allow.
    ''' </summary>
    Private WithEvents chkKojiShinkoKijunMuko As Framework.UI.JalnorexCheckEditor
    Private WithEvents chkKojiShinkoKijunYuko As Framework.UI.JalnorexCheckEditor
    ''' <summary>
    ''' Checking chkNobebaraiKijunMuko clears chkNobebaraiKijunYuko through the Muko handler. An
    ''' error raised inside that handler is shown in a message box, and the handler then returns
    ''' without rethrowing.
    ''' </summary>
    Private WithEvents chkNobebaraiKijunMuko As Framework.UI.JalnorexCheckEditor
    Private WithEvents chkNobebaraiKijunYuko As Framework.UI.JalnorexCheckEditor
    Private WithEvents lblKojiShinkoKijun2 As Framework.UI.JalnorexLabel
    Private WithEvents lblNobebaraiKijun2 As Framework.UI.JalnorexLabel
    Private WithEvents lblTokureitekiyo1 As Framework.UI.JalnorexLabel
    Private WithEvents JalnorexLine48 As Framework.UI.JalnorexLine
    Private WithEvents lblBango36 As Framework.UI.JalnorexLabel
    Private WithEvents JalnorexLine47 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' Six rows run from lblKazeiUriage1Kingaku with lblBango31 to lblKazeiUriage6Kingaku with
    ''' lblBango36, listed here from the sixth row down to the first. txtKazeiUriage6Rate belongs to
    ''' the last of these rows.
    ''' </summary>
    Private WithEvents lblKazeiUriage6Kingaku As Framework.UI.JalnorexLabel
    Private WithEvents lblBango35 As Framework.UI.JalnorexLabel
    Private WithEvents JalnorexLine46 As Framework.UI.JalnorexLine
    Private WithEvents lblKazeiUriage5Kingaku As Framework.UI.JalnorexLabel
    Private WithEvents lblBango34 As Framework.UI.JalnorexLabel
    Private WithEvents JalnorexLine45 As Framework.UI.JalnorexLine
    Private WithEvents lblKazeiUriage4Kingaku As Framework.UI.JalnorexLabel
    Private WithEvents lblBango33 As Framework.UI.JalnorexLabel
    Private WithEvents JalnorexLine29 As Framework.UI.JalnorexLine
    Private WithEvents lblKazeiUriage3Kingaku As Framework.UI.JalnorexLabel
    Private WithEvents lblBango32 As Framework.UI.JalnorexLabel
    Private WithEvents JalnorexLine28 As Framework.UI.JalnorexLine
    Private WithEvents lblKazeiUriage2Kingaku As Framework.UI.JalnorexLabel
    Private WithEvents lblBango31 As Framework.UI.JalnorexLabel
    Private WithEvents JalnorexLine27 As Framework.UI.JalnorexLine
    Private WithEvents lblKazeiUriage1Kingaku As Framework.UI.JalnorexLabel
    Private WithEvents lblUriageWariai As Framework.UI.JalnorexLabel
    Private WithEvents lblBangoSpace1 As Framework.UI.JalnorexLabel
    Private WithEvents lblTani As Framework.UI.JalnorexLabel
    Private WithEvents lblKazeiUriagedaka As Framework.UI.JalnorexLabel
    Private WithEvents lblKbn As Framework.UI.JalnorexLabel
    Private WithEvents lblJigyoKbn As Framework.UI.JalnorexLabel
    Private WithEvents JalnorexLine26 As Framework.UI.JalnorexLine
    Private WithEvents lblKozaBango As Framework.UI.JalnorexLabel
    Private WithEvents lblSankoJiko As Framework.UI.JalnorexLabel
    Private WithEvents lblGenkinShugi2 As Framework.UI.JalnorexLabel
    Private WithEvents lblFukijiko As Framework.UI.JalnorexLabel
    Private WithEvents lblBango30 As Framework.UI.JalnorexLabel
    Private WithEvents lblBango29 As Framework.UI.JalnorexLabel
    Private WithEvents lblGenkinShugi1 As Framework.UI.JalnorexLabel
    Private WithEvents lblBango28 As Framework.UI.JalnorexLabel
    Private WithEvents lblKojiShinkoKijun1 As Framework.UI.JalnorexLabel
    Private WithEvents lblBango27 As Framework.UI.JalnorexLabel
    Private WithEvents lblNobebaraiKijun1 As Framework.UI.JalnorexLabel
    Private WithEvents lblBango26 As Framework.UI.JalnorexLabel
    Private WithEvents lblKappuKijun1 As Framework.UI.JalnorexLabel
    Private WithEvents lblYokinNo2 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' These Kappu check editors are Private to this form. The Friend fields with the same names in
    ''' frmShz10PerShinkokushoKani are different controls, so changing one form's controls never
    ''' affects the other form.
    ''' </summary>
    Private WithEvents chkKappuKijunMuko As Framework.UI.JalnorexCheckEditor
    Private WithEvents chkKappuKijunYuko As Framework.UI.JalnorexCheckEditor
    Private WithEvents lblKappuKijun2 As Framework.UI.JalnorexLabel
    Private WithEvents lblTokurei3 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The Tokureitekiyo pair has a handler on each side, so checking either box clears the other.
    ''' </summary>
    Private WithEvents chkTokureitekiyoMuko As Framework.UI.JalnorexCheckEditor
    Private WithEvents chkTokureitekiyoYuko As Framework.UI.JalnorexCheckEditor
    Private WithEvents lblTokureitekiyo2 As Framework.UI.JalnorexLabel
    Private WithEvents JalnorexLine32 As Framework.UI.JalnorexLine
    Private WithEvents pnlLeft1 As Framework.UI.JalnorexPanel
    Private WithEvents JalnorexLine79 As Framework.UI.JalnorexLine
    Private WithEvents lblKaniKingaku22x3 As Framework.UI.JalnorexTransparentLabel
    Private WithEvents lblKaniKingaku22x2 As Framework.UI.JalnorexLabel
    Private WithEvents lblKaniKingaku23x3 As Framework.UI.JalnorexTransparentLabel
    Private WithEvents lblKaniKingaku23x2 As Framework.UI.JalnorexLabel
    Private WithEvents lblKaniKingaku23x1 As Framework.UI.JalnorexLabel
    Private WithEvents JalnorexLine69 As Framework.UI.JalnorexLine
    Private WithEvents lblKaniKingaku22x1 As Framework.UI.JalnorexLabel
    Private WithEvents JalnorexLine68 As Framework.UI.JalnorexLine
    Private WithEvents lblKaniKingaku5x2 As Framework.UI.JalnorexLabel
    Private WithEvents lblKaniKingaku5x1 As Framework.UI.JalnorexLabel
    Private WithEvents JalnorexLine67 As Framework.UI.JalnorexLine
    Private WithEvents lblKaniKingaku16x1 As Framework.UI.JalnorexLabel
    Private WithEvents lblKaniKingaku15x1 As Framework.UI.JalnorexLabel
    Private WithEvents JalnorexLine44 As Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine43 As Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine42 As Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine41 As Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine40 As Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine39 As Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine38 As Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine37 As Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine36 As Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine30 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' The x2 captions of amounts 24 and 25 are transparent, while their x1 captions are plain
    ''' JalnorexLabel.
    ''' </summary>
    Private WithEvents lblKaniKingaku25x2 As Framework.UI.JalnorexTransparentLabel
    Private WithEvents lblKaniKingaku24x2 As Framework.UI.JalnorexTransparentLabel
    Private WithEvents lblBango24 As Framework.UI.JalnorexLabel
    Private WithEvents lblKaniKingaku25x1 As Framework.UI.JalnorexLabel
    Private WithEvents lblKaniKingaku24x1 As Framework.UI.JalnorexLabel
    Private WithEvents lblBango23 As Framework.UI.JalnorexLabel
    Private WithEvents lblShuseiShinkoku2 As Framework.UI.JalnorexLabel
    Private WithEvents JalnorexLine19 As Framework.UI.JalnorexLine
    Private WithEvents lblKaniKingaku23x4 As Framework.UI.JalnorexTransparentLabel
    Private WithEvents lblBango22 As Framework.UI.JalnorexLabel
    Private WithEvents JalnorexLine18 As Framework.UI.JalnorexLine
    Private WithEvents lblKaniKingaku22x4 As Framework.UI.JalnorexTransparentLabel
    Private WithEvents lblBango21 As Framework.UI.JalnorexLabel
    Private WithEvents lblKaniKingaku21x2 As Framework.UI.JalnorexTransparentLabel
    Private WithEvents lblBango20 As Framework.UI.JalnorexLabel
    Private WithEvents lblKaniKingaku21x1 As Framework.UI.JalnorexLabel
    Private WithEvents lblBango19 As Framework.UI.JalnorexLabel
    Private WithEvents lblKaniKingaku20x2 As Framework.UI.JalnorexLabel
    Private WithEvents lblBango18 As Framework.UI.JalnorexLabel
    Private WithEvents lblKaniKingaku19x2 As Framework.UI.JalnorexLabel
    Private WithEvents JalnorexLine16 As Framework.UI.JalnorexLine
    Private WithEvents lblKaniKingaku20x1 As Framework.UI.JalnorexLabel
    Private WithEvents lblKaniKingaku19x1 As Framework.UI.JalnorexLabel
    Private WithEvents lblJotoWarigaku As Framework.UI.JalnorexLabel
    Private WithEvents lblBango17 As Framework.UI.JalnorexLabel
    Private WithEvents lblKaniKingaku18x2 As Framework.UI.JalnorexLabel
    Private WithEvents lblBango16 As Framework.UI.JalnorexLabel
    Private WithEvents lblKaniKingaku17x2 As Framework.UI.JalnorexLabel
    Private WithEvents JalnorexLine15 As Framework.UI.JalnorexLine
    Private WithEvents lblKaniKingaku18x1 As Framework.UI.JalnorexLabel
    Private WithEvents lblKaniKingaku17x1 As Framework.UI.JalnorexLabel
    Private WithEvents lblChihoShohizeiKazeihyojun As Framework.UI.JalnorexLabel
    Private WithEvents lblChihoShohizeiKeisan As Framework.UI.JalnorexLabel
    Private WithEvents lblKaniKingaku16x2 As Framework.UI.JalnorexLabel
    Private WithEvents JalnorexLine14 As Framework.UI.JalnorexLine
    Private WithEvents lblBango14 As Framework.UI.JalnorexLabel
    Private WithEvents lblKaniKingaku15x2 As Framework.UI.JalnorexLabel
    Private WithEvents JalnorexLine13 As Framework.UI.JalnorexLine
    Private WithEvents lblBango13 As Framework.UI.JalnorexLabel
    Private WithEvents lblKaniKingaku14x2 As Framework.UI.JalnorexLabel
    Private WithEvents lblKaniKingaku14x1 As Framework.UI.JalnorexLabel
    Private WithEvents lblKaniKingaku13x1 As Framework.UI.JalnorexLabel
    Private WithEvents lblBango12 As Framework.UI.JalnorexLabel
    Private WithEvents lblKaniKingaku13x2 As Framework.UI.JalnorexLabel
    Private WithEvents lblShuseiShinkoku1 As Framework.UI.JalnorexLabel
    Private WithEvents JalnorexLine12 As Framework.UI.JalnorexLine
    Private WithEvents lblKeta As Framework.UI.JalnorexLabel
    Private WithEvents lblBango11 As Framework.UI.JalnorexLabel
    Private WithEvents lblKaniKingaku12x2 As Framework.UI.JalnorexLabel
    Private WithEvents lblKaniKingaku12x1 As Framework.UI.JalnorexLabel
    Private WithEvents lblBango10 As Framework.UI.JalnorexLabel
    Private WithEvents lblKaniKingaku11x2 As Framework.UI.JalnorexLabel
    Private WithEvents lblKaniKingaku11x1 As Framework.UI.JalnorexLabel
    Private WithEvents lblBango9 As Framework.UI.JalnorexLabel
    Private WithEvents lblKaniKingaku10x2 As Framework.UI.JalnorexLabel
    Private WithEvents lblKaniKingaku10x1 As Framework.UI.JalnorexLabel
    Private WithEvents lblBango8 As Framework.UI.JalnorexLabel
    Private WithEvents lblKaniKingaku9x2 As Framework.UI.JalnorexLabel
    Private WithEvents lblKaniKingaku9x1 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' txtKaniKingaku4 is one of the few Friend fields in a run of Private labels, so code
    ''' elsewhere in the assembly may use it. Narrowing it to Private can break those callers.
    ''' </summary>
    Friend WithEvents txtKaniKingaku4 As Framework.UI.JalnorexResultNumericEditor
    Private WithEvents lblBango7 As Framework.UI.JalnorexLabel
    Private WithEvents lblKaniKingaku8x2 As Framework.UI.JalnorexLabel
    Private WithEvents lblKaniKingaku8x1 As Framework.UI.JalnorexLabel
    Private WithEvents lblKaniKingaku7x2 As Framework.UI.JalnorexLabel
    Private WithEvents lblKaniKingaku7x1 As Framework.UI.JalnorexLabel
    Private WithEvents lblBango6 As Framework.UI.JalnorexLabel
    Private WithEvents lblKaniKingaku6x2 As Framework.UI.JalnorexLabel
    Private WithEvents lblKaniKingaku6x1 As Framework.UI.JalnorexLabel
    Private WithEvents lblBango5 As Framework.UI.JalnorexLabel
    Private WithEvents lblKaniKingaku5x3 As Framework.UI.JalnorexLabel
    Private WithEvents lblKojozeigaku As Framework.UI.JalnorexLabel
    Private WithEvents lblBango4 As Framework.UI.JalnorexLabel
    Private WithEvents lblKaniKingaku4x2 As Framework.UI.JalnorexLabel
    Private WithEvents lblKaniKingaku4x1 As Framework.UI.JalnorexLabel
    Private WithEvents lblBango3 As Framework.UI.JalnorexLabel
    Private WithEvents lblKaniKingaku3x2 As Framework.UI.JalnorexLabel
    Private WithEvents lblKaniKingaku3x1 As Framework.UI.JalnorexLabel
    Private WithEvents lblBango2 As Framework.UI.JalnorexLabel
    Private WithEvents lblKaniKingaku2x2 As Framework.UI.JalnorexLabel
    Private WithEvents lblKaniKingaku2x1 As Framework.UI.JalnorexLabel
    Private WithEvents lblBango1 As Framework.UI.JalnorexLabel
    Private WithEvents JalnorexLine6 As Framework.UI.JalnorexLine
    Private WithEvents lblKaniKingaku1x2 As Framework.UI.JalnorexLabel
    Private WithEvents lblKaniKingaku1x1 As Framework.UI.JalnorexLabel
    Private WithEvents lblShohizeiKeisan As Framework.UI.JalnorexLabel
    Private WithEvents JalnorexLine4 As Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine11 As Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine10 As Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine9 As Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine8 As Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine7 As Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine5 As Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine56 As Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine17 As Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine20 As Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine21 As Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine33 As Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine34 As Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine35 As Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine22 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' pnlLeft2 is Friend, unlike the other panels in this form, which are all Private. Code
    ''' outside this class can therefore reach it.
    ''' </summary>
    Friend WithEvents pnlLeft2 As Framework.UI.JalnorexPanel
    Private WithEvents lblKaniKingaku26x2 As Framework.UI.JalnorexTransparentLabel
    Private WithEvents lblBango25 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' In this form, amount 26 is a plain JalnorexNumericEditor while amount 4 is a
    ''' JalnorexResultNumericEditor. A loop over amounts by number has to handle both classes.
    ''' </summary>
    Friend WithEvents txtKaniKingaku26 As Framework.UI.JalnorexNumericEditor
    Private WithEvents lblKaniKingaku26x1 As Framework.UI.JalnorexLabel
    Private WithEvents JalnorexLine23 As Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine24 As Framework.UI.JalnorexLine
    Private WithEvents JalnorexLine66 As Framework.UI.JalnorexLine
    Private WithEvents lblYokunenSofu As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The send-kind choice is held by two radio buttons suffixed 0 and 1, like
    ''' optNozeichiAddressInyoMotoKbn0 and 1 in pnlNozeichiAddressInyoMoto.
    ''' </summary>
    Private WithEvents pnlShinkokushoSofu As Framework.UI.JalnorexPanel
    Private WithEvents lblShinkokushoSofu2 As Framework.UI.JalnorexLabel
    Private WithEvents lblShinkokushoSofu1 As Framework.UI.JalnorexLabel
    Private WithEvents optShinkokushoSofuKbn0 As Framework.UI.JalnorexRadioButton
    Private WithEvents optShinkokushoSofuKbn1 As Framework.UI.JalnorexRadioButton
    Private WithEvents lblSofuYohiKbn As Framework.UI.JalnorexLabel
    Private WithEvents JalnorexLine80 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' This rate field is declared apart from rates 1 to 5, but field declaration order has no
    ''' effect. It is still the sixth rate and pairs with txtKazeiUriage6Kingaku.
    ''' </summary>
    Friend WithEvents txtKazeiUriage6Rate As Framework.UI.JalnorexResultNumericEditor
#End Region

#Region " フィールド/定数 "
#Region " フィールド変数 "
    '帳票オーバーライドコントローラー
    Private m_overWriteControler As New ShzOverWriteControler(Me)
    'ロード済フラグ
    Private m_isFinishedLoading As Boolean

    ''' <summary>
    ''' As a String field this holds Nothing until code assigns it.
    ''' </summary>
    Private m_fuhyoYoshikiKbn As String '帳票様式区分
    ''' <summary>
    ''' Both flags start False, and each is set on its own. Turning on one of items 1 or 15 does not
    ''' turn on the other.
    ''' </summary>
    Private m_isUseOverWriteKomoku1 As Boolean '項目1を使用するフラグ
    Private m_isUseOverWriteKomoku15 As Boolean '項目15を使用するフラグ

#End Region ' フィールド変数

#End Region ' フィールド/定数

End Class
