' Declares the state of a Windows Forms page class that derives from frmShz8PerTreePageBase. It
' holds WithEvents references to drawing lines, labels, text editors, check editors and a panel,
' plus private fields for overwrite handling, a loading flag and a kept style code. Because the
' class is Partial, these members merge with any other Partial declaration of the same class into
' one type, and Handles clauses in any part can bind to these fields. Every reference field starts
' as Nothing, so code touching a control before assignment raises NullReferenceException. The
' overwrite controller gets Me from a field initializer, which runs after the base constructor and
' before the remaining constructor statements.
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Common.Data
Imports Jalnorex.Ixvorio.Common.UI
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway

<ClassVersionAttribute("10.2.1")> _
Partial Public Class frmShz8PerShinkokushoKani
    Inherits frmShz8PerTreePageBase

    ''' <summary>
    ''' An IContainer holds IComponent instances and disposes them when it is disposed; the field
    ''' starts as Nothing, so disposal code must test it first.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Every JalnorexLine field below is declared WithEvents. Assigning a new instance to one moves
    ''' its Handles-clause handlers from the old object to the new one. Assigning Nothing detaches
    ''' them.
    ''' </summary>
    Friend WithEvents JalnorexLine44 As Ixvorio.Framework.UI.JalnorexLine
    ''' <summary>
    ''' Friend access exposes each control to the whole assembly, so renaming or removing one can
    ''' break callers outside this class; the numeric suffixes are neither contiguous nor in order
    ''' and say nothing about position or count.
    ''' </summary>
    Friend WithEvents JalnorexLine43 As Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine42 As Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine41 As Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine40 As Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine39 As Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine38 As Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine37 As Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine36 As Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine30 As Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine19 As Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine18 As Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine16 As Ixvorio.Framework.UI.JalnorexLine
    ''' <summary>
    ''' Declaration order of these fields has no effect on layout, tab order or drawing order; those
    ''' depend on how the controls are created and added.
    ''' </summary>
    Friend WithEvents lblJotoWarigaku As Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine15 As Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine14 As Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine13 As Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine12 As Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine6 As Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine4 As Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine11 As Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine10 As Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine9 As Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine8 As Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine7 As Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine5 As Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine17 As Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine20 As Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine21 As Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine33 As Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine34 As Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine35 As Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine22 As Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine23 As Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine24 As Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine26 As Ixvorio.Framework.UI.JalnorexLine
    ''' <summary>
    ''' A Handles clause naming one of these labels compiles only if JalnorexLabel exposes that
    ''' event, so changing a field's type can break handlers bound to it.
    ''' </summary>
    Friend WithEvents lblSankoJiko As Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFukijiko As Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine25 As Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine32 As Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine27 As Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine28 As Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine29 As Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine45 As Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine46 As Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine47 As Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine48 As Ixvorio.Framework.UI.JalnorexLine
    ''' <summary>
    ''' These four labels sit among the lines with no grouping in code; any visual grouping comes
    ''' from their positions and sizes when assigned.
    ''' </summary>
    Friend WithEvents lblJigyoKbn As Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKbn As Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiUriagedaka As Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblUriageWariai As Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine3 As Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine1 As Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine2 As Ixvorio.Framework.UI.JalnorexLine
    ''' <summary>
    ''' The panel field refers only to the container; controls placed on it are still reached
    ''' through their own fields here, not through the panel.
    ''' </summary>
    Friend WithEvents pnlNengappi As Ixvorio.Framework.UI.JalnorexPanel
    ''' <summary>
    ''' The three check editors are independent WithEvents fields, so a rule linking their checked
    ''' states must be kept by handler code, and one handler covering all three must list each field
    ''' in its Handles clause.
    ''' </summary>
    Friend WithEvents chkNobebaraiKijunMuko As Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkNobebaraiKijunYuko As Ixvorio.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkKappuKijunYuko As Ixvorio.Framework.UI.JalnorexCheckEditor
    ''' <summary>
    ''' The Rangai fields come in matched label and text editor pairs, suffix 1 and 2 for both Lower
    ''' and Upper, so renaming one side needs the same change on its partner.
    ''' </summary>
    Friend WithEvents lblRangaiLower1 As Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine31 As Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine49 As Ixvorio.Framework.UI.JalnorexLine
    ''' <summary>
    ''' Because this field is WithEvents, replacing the editor instance moves its Handles-bound
    ''' handlers, but any value typed into the old instance is not carried over.
    ''' </summary>
    Friend WithEvents txtRangaiLower1 As Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblRangaiLower2 As Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine50 As Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtRangaiLower2 As Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents JalnorexLine51 As Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine52 As Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine53 As Ixvorio.Framework.UI.JalnorexLine
    ''' <summary>
    ''' The Upper pair is declared text editor first and label second, the reverse of the Lower
    ''' pairs; the order carries no meaning.
    ''' </summary>
    Friend WithEvents txtRangaiUpper2 As Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblRangaiUpper2 As Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtRangaiUpper1 As Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblRangaiUpper1 As Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The lblBango labels are declared in descending numeric order, and the sequence has gaps.
    ''' </summary>
    Friend WithEvents lblBango36 As Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango35 As Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango34 As Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango33 As Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango32 As Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango31 As Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango30 As Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango29 As Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango28 As Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango27 As Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango26 As Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango24 As Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango23 As Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango22 As Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango21 As Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango20 As Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango19 As Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango18 As Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango17 As Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango16 As Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBango14 As Ixvorio.Framework.UI.JalnorexLabel

    ''' <summary>上書き有無の設定値を取り扱う為のクラス</summary>
    Private shzOverWriteControler As New ShzOverWriteControler(Me)

    ''' <summary>データ列挙中の判定</summary>
    Private isFinishedLoading As Boolean
    ''' <summary>付票様式区分によって、画面の表示内容を切り替えるため、ここで一旦保持する</summary>
    Private fuhyoYoshikiKbn As String

    'VSNET2005-235 対応
    Private UseOverWrite1 As Boolean
    ''' <summary>
    ''' Both UseOverWrite flags are Private Booleans that start False, as does isFinishedLoading, so
    ''' each reads False until code in this class sets it.
    ''' </summary>
    Private UseOverWrite15 As Boolean

End Class
