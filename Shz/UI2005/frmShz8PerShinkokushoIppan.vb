' Declares the fields of a Windows Forms page class that derives from frmShz8PerTreePageBase and
' is marked Partial, so its members may be spread over several source files that compile into one
' class. Most fields are Friend WithEvents references to framework line, label, check-box and
' text-editor controls. Because they are WithEvents, any handler bound with a Handles clause
' follows whatever instance is currently assigned to the field. The private region holds page
' state: an overwrite controller created with each instance and given the form itself, a flag for
' whether initial display has finished, a format kind code string, a radio button reference and a
' switch for using overwrite. Only declarations appear, and nothing is computed.
Imports Jalnorex.Ixvorio.Framework.Exceptions
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Data.Shz.MossClasses
Imports GrapeCity.Win.Input
Imports Jalnorex.Ixvorio.Common.Data
Imports Jalnorex.Ixvorio.UI.ServiceGateway.Param.Data
Imports Jalnorex.Ixvorio.UI.ServiceGateway.Param.UI
Imports Jalnorex.Ixvorio.UI.ServiceGateway.Interface
Imports Jalnorex.Ixvorio.Framework.UI.Sprat
Imports Jalnorex.Ixvorio.UI.ServiceGateway.Param.Common
Imports Jalnorex.Ixvorio.UI.ServiceGateway.Implemented.MOSS
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005.Interface
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005.Param.Data
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005.Param.UI
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005.Param.Common

''' <summary>
''' 前払還付(8%適用分)申告書一般用[様式第五号(一)](R3年度改正)
''' </summary>
<ClassVersion("10.2.1")> Partial Public Class frmShz8PerShinkokushoIppan
    Inherits frmShz8PerTreePageBase

    ''' <summary>
    ''' Standard IContainer holder for components that should be disposed together with the form; it
    ''' has no initializer, so it stays Nothing until something assigns it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Line controls are declared out of numeric order, with gaps in the numbering, and several
    ''' more appear further down among the input controls, so neither the numbers nor the
    ''' declaration order show the on-screen layout.
    ''' </summary>
    Friend WithEvents JalnorexLine2 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine1 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Framework.UI.JalnorexLine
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
    Friend WithEvents JalnorexLine23 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine24 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine25 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine30 As Framework.UI.JalnorexLine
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
    ''' These labels are Friend, so code anywhere in the same assembly can read or change them, not
    ''' only this form.
    ''' </summary>
    Friend WithEvents lblKojogaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblJotoWarigaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblSankoJiko As Framework.UI.JalnorexLabel
    Friend WithEvents lblFukijiko As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Both check editors are separate WithEvents fields, so each can have its own Handles-bound
    ''' change handler. Nothing in these declarations links the two boxes or stops both from being
    ''' checked at once.
    ''' </summary>
    Friend WithEvents chkKappuKijunYuko As Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkNobebaraiKijunMuko As Framework.UI.JalnorexCheckEditor
    ''' <summary>
    ''' The Rangai editors form four groups, Upper1, Upper2, Lower1 and Lower2, and each text editor
    ''' is declared beside a label with the same suffix. When adding or renaming one, keep the
    ''' suffixes matched so each pairing stays traceable.
    ''' </summary>
    Friend WithEvents txtRangaiLower2 As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblRangaiLower2 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine50 As Framework.UI.JalnorexLine
    Friend WithEvents txtRangaiLower1 As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblRangaiLower1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine31 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine49 As Framework.UI.JalnorexLine
    Friend WithEvents txtRangaiUpper2 As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblRangaiUpper2 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine51 As Framework.UI.JalnorexLine
    Friend WithEvents txtRangaiUpper1 As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblRangaiUpper1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine52 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine53 As Framework.UI.JalnorexLine
    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The lblBango labels cover the numbers 1 through 31, each exactly once, though not in order:
    ''' 24 down to 12, then lblKeta, then 11 down to 1, then 25, then 31 down to 26. When adding
    ''' one, check the full set rather than the neighbouring lines.
    ''' </summary>
    Friend WithEvents lblBango24 As Framework.UI.JalnorexLabel
    Friend WithEvents lblBango23 As Framework.UI.JalnorexLabel
    Friend WithEvents lblBango22 As Framework.UI.JalnorexLabel
    Friend WithEvents lblBango21 As Framework.UI.JalnorexLabel
    Friend WithEvents lblBango20 As Framework.UI.JalnorexLabel
    Friend WithEvents lblBango19 As Framework.UI.JalnorexLabel
    Friend WithEvents lblBango18 As Framework.UI.JalnorexLabel
    Friend WithEvents lblBango17 As Framework.UI.JalnorexLabel
    Friend WithEvents lblBango16 As Framework.UI.JalnorexLabel
    Friend WithEvents lblBango15 As Framework.UI.JalnorexLabel
    Friend WithEvents lblBango14 As Framework.UI.JalnorexLabel
    Friend WithEvents lblBango13 As Framework.UI.JalnorexLabel
    Friend WithEvents lblBango12 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' lblKeta sits inside the numbered lblBango run but has no number of its own, so any naming
    ''' scheme built on lblBango plus a number will not reach it.
    ''' </summary>
    Friend WithEvents lblKeta As Framework.UI.JalnorexLabel
    Friend WithEvents lblBango11 As Framework.UI.JalnorexLabel
    Friend WithEvents lblBango10 As Framework.UI.JalnorexLabel
    Friend WithEvents lblBango9 As Framework.UI.JalnorexLabel
    Friend WithEvents lblBango8 As Framework.UI.JalnorexLabel
    Friend WithEvents lblBango7 As Framework.UI.JalnorexLabel
    Friend WithEvents lblBango6 As Framework.UI.JalnorexLabel
    Friend WithEvents lblBango5 As Framework.UI.JalnorexLabel
    Friend WithEvents lblBango4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblBango3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblBango2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblBango1 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' lblBango25 is declared apart from 24, ahead of the descending 31 to 26 group, so search by
    ''' name rather than by position.
    ''' </summary>
    Friend WithEvents lblBango25 As Framework.UI.JalnorexLabel
    Friend WithEvents lblBango31 As Framework.UI.JalnorexLabel
    Friend WithEvents lblBango30 As Framework.UI.JalnorexLabel
    Friend WithEvents lblBango29 As Framework.UI.JalnorexLabel
    Friend WithEvents lblBango28 As Framework.UI.JalnorexLabel
    Friend WithEvents lblBango27 As Framework.UI.JalnorexLabel
    Friend WithEvents lblBango26 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiuriageWariai1 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The private radio button field below is declared without WithEvents, so no Handles clause
    ''' can bind to it. Its events must be wired with AddHandler on whatever instance is assigned,
    ''' and rewired if that instance is replaced.
    ''' </summary>
    Friend WithEvents lblShohizeiKeisan As Framework.UI.JalnorexLabel

#Region "変数定義"

    ''' <summary>上書き制御クラス</summary>
    Private shzOverWriteControler As New ShzOverWriteControler(Me)

    ''' <summary>初期表示を行ったかのフラグ</summary>
    ''' <remarks>11.00プラチナ</remarks>
    Private isFinishedLoading As Boolean

    ''' <summary>様式区分</summary>
    ''' <remarks>11.00プラチナ</remarks>
    Private _formatKindCode As String

    ''' <summary>13.15 課税標準額に対する消費税額の計算 ラジオボタン</summary>
    ''' <remarks>11.00プラチナ</remarks>
    Private optKoujoZeigakuCalcBefore As JalnorexRadioButton

    ''' <summary>OverWriteを使用するか否か</summary>
    Private UseOverWrite As Boolean

#End Region

End Class
