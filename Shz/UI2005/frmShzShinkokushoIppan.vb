Imports System.Data.SqlClient
Imports Infragistics.Win.UltraWinTree
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Common.Data
Imports Jalnorex.Ixvorio.Framework.Common.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Library.ExceptionManagement
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
Imports Jalnorex.Ixvorio.Framework.UI.CommonDialog
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway.Shz
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway.Shz.ShzShoriJokyoGet.Shz_Exp_ShzShoriJokyoGet
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway.Shz.ShzShoroknoShisakuGet.Shz_Exp_ShzShoroknoShisakuGet
Imports Jalnorex.Ixvorio.Shz.UI.ShzGyomuUtility2005
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzSinkokatagamenKomokuConst
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzCodeMaster
Imports Jalnorex.Ixvorio.Shz.Data2005.DShzCalcResult
Imports Jalnorex.Ixvorio.Shz.Data2005.DShzKobetsuDate
Imports Jalnorex.Ixvorio.Shz.Data2005.DShzKobetsuDate.EditKomokuId
Imports Jalnorex.Ixvorio.Shz.Data2005.DShzKobetsuDate.SaveKomokuId
Imports Jalnorex.Ixvorio.Shz.Data2005.DShzKobetsuDateEx
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzSinkokuKomokuId
Imports Jalnorex.Ixvorio.Shz.Data2005.ManageRegisterInfo

<ClassVersionAttribute("1.5.60")>
Partial Public Class frmShzShinkokushoIppan
    Inherits frmShzTreePageBase

    ''' <summary>
    ''' Declared with no initializer, so it holds Nothing until something assigns it, and any code
    ''' that works through it must allow for Nothing.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field is declared WithEvents, so methods with Handles clauses are attached to
    ''' whatever instance the field holds. Assigning a new control to one of these fields moves
    ''' those handlers to the new control.
    ''' </summary>
    Friend WithEvents JalnorexLine2 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' Most label fields here share a name stem with an edit box, for example lblZeimusyotyoName
    ''' with txtZeimusyotyoName and lblKasidaore with txtKasidaore. The numbered labels lblNo1 to
    ''' lblNo16 have no such partner, and each of those sixteen numbers is declared once.
    ''' </summary>
    Friend WithEvents lblZeimusyotyoName As Framework.UI.JalnorexLabel
    Friend WithEvents lblNozeiti2 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine1 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Framework.UI.JalnorexLine
    Friend WithEvents lblNo1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine6 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine4 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine5 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine7 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine8 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine9 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine10 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine11 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine12 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine13 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine14 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine15 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine16 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine17 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine18 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine19 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine20 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine21 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine22 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLabel102 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine23 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine24 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLabel131 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel110 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel114 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel119 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel124 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel149 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine25 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine30 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLabel148 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel147 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine26 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine32 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine33 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine34 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine35 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine36 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine37 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine38 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine39 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine40 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine41 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine42 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine43 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine44 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' The six text fields from here down to txtZeimusyotyoName are result text editors. In
    ''' frmShzShinkokushoKani, boxes with these same names are saved through both Text and
    ''' IsOverWrite. Each writes one value column and one Kbn flag, so a renamed box on either form
    ''' breaks the match by name between the two.
    ''' </summary>
    Friend WithEvents txtKeiriTantoSimei As Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtDaihyoSimei As Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtDaihyoSimeiFrigana As Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtMeisho As Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtMeishoFrigana As Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtZeimusyotyoName As Framework.UI.JalnorexResultTextEditor
    Friend WithEvents lblTelNo1 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The four amount fields from here to txtSyohizeigaku are result numeric editors. Further
    ''' down, txtKasidaore, txtHenkanTaika, txtKojozeigakuShokei, txtNofuzeigaku and
    ''' txtKikakuteizeigaku are declared as the plain numeric editor type instead. The Kani form
    ''' names its matching tax box txtShohizeigaku, so a search across both forms needs both
    ''' spellings.
    ''' </summary>
    Friend WithEvents txtKazeihyojungaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKojotaishoSirezeigaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKojokadaityoseizeigaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtSyohizeigaku As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblNo7 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' In frmShzShinkokushoKani a box of this name is saved through an IsNothing check, so an empty
    ''' box stores null rather than zero. The same-named txtHenkanTaika there goes through NDec with
    ''' a Kbn flag instead. Keep these two paths apart if this form gains save code of the same
    ''' shape.
    ''' </summary>
    Friend WithEvents txtKasidaore As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblNo6 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKasidaore As Framework.UI.JalnorexLabel
    Friend WithEvents txtHenkanTaika As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblNo5 As Framework.UI.JalnorexLabel
    Friend WithEvents lblHenkanTaika As Framework.UI.JalnorexLabel
    Friend WithEvents lblKojogaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblNo4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKojotaishoSirezeigaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblNo3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKojokadaityoseizeigaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblNo2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNo10 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNo9 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNo8 As Framework.UI.JalnorexLabel
    Friend WithEvents txtKojozeigakuShokei As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKojozeigakuShokei As Framework.UI.JalnorexLabel
    Friend WithEvents txtNofuzeigaku As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' txtSisanJoto and txtKazeiSisanJoto are the only result numeric editors declared after the
    ''' first four amounts. Their labels are lblSisanJoto and lblKazeiSisanJoto, with lblNo16 and
    ''' lblNo15 declared beside them.
    ''' </summary>
    Friend WithEvents txtSisanJoto As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblNo16 As Framework.UI.JalnorexLabel
    Friend WithEvents txtKazeiSisanJoto As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblNo15 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSisanJoto As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiSisanJoto As Framework.UI.JalnorexLabel
    Friend WithEvents lblNo14 As Framework.UI.JalnorexLabel
    Friend WithEvents lblSasihikinofuzeigaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblKikakuteizeigaku As Framework.UI.JalnorexLabel
    Friend WithEvents txtKikakuteizeigaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblNo13 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNo12 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNo11 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNofuzeigaku As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' These two codes are Strings, not numbers, so comparisons must use "0" and "1" as text. They
    ''' must stay different from each other, or the two cases cannot be told apart.
    ''' </summary>
    Private Const NozeichiAddressInyoMotoKbnNozei As String = "0"
    ''' <summary>
    ''' SetShinkokushoKaniData in frmShzShinkokushoKani writes these same two strings to
    ''' NozeichiAddressInyoMotoKbn as literals, not through constants. Changing a value here
    ''' therefore does not change what that form stores, and the two must be kept equal by hand.
    ''' </summary>
    Private Const NozeichiAddressInyoMotoKbnJigyo As String = "1"

    ''' <summary>
    ''' The form passes itself to the constructor when the instance is built, so one controller
    ''' serves this form for its whole life. In frmShzShireKojoMeisai.ShowData a controller of this
    ''' type is given each overwritable box through Add. That call passes the box, its stored value
    ''' twice, and the matching Kbn column. Boxes filled by SetValue or Clear instead are not
    ''' registered with it.
    ''' </summary>
    Private m_ShzOverWriteControler As New ShzOverWriteControler(Me)
    ''' <summary>
    ''' Like every Boolean field this starts as False, so any check on it treats the form as still
    ''' loading until code sets it to True.
    ''' </summary>
    Private m_IsFinishedLoading As Boolean

    ''' <summary>
    ''' Being a Boolean, this holds only two states, and it reads False until something sets it.
    ''' </summary>
    Private HojinKojinKbn As Boolean

    ''' <summary>
    ''' This holds a reference to a radio button, not a copy of its state, and it is Nothing until
    ''' something assigns it, so code that reads it must allow for Nothing.
    ''' </summary>
    Private m_optKojoCalcBefore As JalnorexRadioButton

End Class
