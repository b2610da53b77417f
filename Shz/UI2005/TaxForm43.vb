''' <summary>
''' 付表4-3
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmShzVR030Fuhyo43
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    ''' <summary>
    ''' constructor
    ''' </summary>
    Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Created by its field initializer, which runs before the constructor body and so before
    ''' InitializeComponent. It is given this page, and ShowData registers each result editor with
    ''' it. MyDisposed sets it to Nothing, so a disposed page has no controller. The two editor
    ''' arrays declared below stay Nothing until Initialize fills them.
    ''' </summary>
    Private m_overWriteControler As New ShzOverWriteControler(Me) '上書き制御クラス
    ''' <summary>数値エディタ配列</summary>
    Private m_numericEditors As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    ''' <summary>数値結果エディタ配列</summary>
    Private m_resultNumericEditors As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Base Dispose is in the Finally block so the form releases its own resources even if
        ' disposing the component container throws.
        Try
            ' The container is disposed only on an explicit Dispose (disposing True), never on the
            ' finalizer path. It stays Nothing when the designer added no component that needs it,
            ' so the check is required.
            If disposing AndAlso components IsNot Nothing Then
                ' Disposing the container also disposes every component that was added to it.
                components.Dispose()
            End If
        Finally
            ' With disposing True, the base Dispose raises the Disposed event. MyDisposed handles
            ' that event by clearing the controller and both editor arrays, so any later ShowData,
            ' SetData or IsNotResultEditor call on this page fails.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Each control is held in a Friend WithEvents field, so other code in this assembly can reach
    ''' it and methods in this class can handle its events with a Handles clause.
    ''' </summary>
    Friend WithEvents JalnorexLine13 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo4_3Kingaku1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo4_3Kingaku1No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine11 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine10 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine7 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine5 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine6 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine4 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblYen2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine52 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    ''' <summary>
    ''' PageAfterSelect scrolls only pnlTableBody back to the top-left corner, and this header panel
    ''' is not touched by that reset.
    ''' </summary>
    Friend WithEvents pnlTableHeader As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine45 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine49 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine50 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine51 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine47 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblZeiritsuC2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeiritsuC1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeiritsuB2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeiritsuB1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeiritsuA2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeiritsuA1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKubun As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine46 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine44 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine42 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine43 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents uclFixGuide As Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
    Friend WithEvents lblTitle2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblTitle1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine54 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    ''' <summary>
    ''' The 1-1 row is declared after the rest. Field declaration order has no effect on layout or
    ''' tab order, which come from each control's own properties.
    ''' </summary>
    Friend WithEvents lblFhyo4_3Kingaku1_1x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo4_3Kingaku1_1x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo4_3Kingaku1_1No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' This is declared as JalnorexNumericEditor, but Initialize decides which array an editor
    ''' lands in. Editors that GetBoundEditors returns for the result editor type go to
    ''' m_resultNumericEditors, except those GetSyudoResultEditors picks out, which are moved into
    ''' m_numericEditors instead. A result editor saves its amount and its Kbn flag every time,
    ''' while a plain editor is skipped while read-only. For txtFhyo4_3Kingaku1_1C the column is
    ''' Fhyo4_3Kingaku1_1C.
    ''' </summary>
    Friend WithEvents txtFhyo4_3Kingaku1_1C As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo4_3Kingaku1_1A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo4_3Kingaku1_1B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblFhyo4_3Kingaku10x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Fields declared as JalnorexLine are not among the editor types that Initialize asks
    ''' GetBoundEditors for.
    ''' </summary>
    Friend WithEvents JalnorexLine9 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine21 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine25 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine28 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine34 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine30 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine31 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine29 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine

End Class
