' Declares the designer half of a form page derived from frmShz8PerTreePageBase: its labels,
' lines, panel and three numeric editors, plus fields that group numeric editors and an overwrite
' controller bound to the form. The constructor runs InitializeComponent, and Dispose releases the
' designer container before handing off to the base class. Field initializers run before the
' constructor body, so the controller and the two lists exist before any control is created, while
' the editor arrays stay Nothing until something assigns them.
Imports Jalnorex.Ixvorio.Framework.UI
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmShzVR051Fuhyo6
    Inherits frmShz8PerTreePageBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These WithEvents fields let handlers declared with Handles attach automatically; assigning a
    ''' different control instance to one detaches the handlers from the old instance and attaches
    ''' them to the new one.
    ''' </summary>
    Friend WithEvents lblsubTitle2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents pnlMiddle As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine18 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine19 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo6Kingaku7No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine20 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo6Kingaku7x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' txtFhyo6Kingaku7C, together with the A and B editors declared further down, are the only
    ''' numeric editors among these controls; the rest are labels, lines and one panel.
    ''' </summary>
    Friend WithEvents txtFhyo6Kingaku7C As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblFhyo6Kingaku7x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine21 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine22 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblKomoku1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeiritsuA2x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeiritsuB2x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeiritsuB2x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeiritsuA2x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine23 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine24 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine25 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine26 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine27 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblTotalC2x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblsubTitle3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblsubTitle1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtFhyo6Kingaku7B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo6Kingaku7A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor

#Region " フィールド "

    ''' <summary>数値入力コントロール</summary>
    Private m_numericEditors As JalnorexNumericEditor()

    ''' <summary>数値入力コントロール</summary>
    Private m_numericEditors2 As JalnorexNumericEditor()

    ''' <summary>数値入力コントロール</summary>
    Private m_numericEditors3 As JalnorexNumericEditor()

    ''' <summary>結果項目数値入力コントロール</summary>
    Private m_resultNumericEditors As JalnorexResultNumericEditor()

    ''' <summary>手動結果項目数値入力コントロール</summary>
    Private m_syudoResultNumericEditors As New List(Of JalnorexResultNumericEditor)

    ''' <summary>使用不可項目数値入力コントロール</summary>
    Private m_disabledNumericEditors As New List(Of JalnorexNumericEditor)

    ''' <summary>上書き制御コントロール</summary>
    Private m_overWriteControler As New ShzOverWriteControler(Me)

#End Region

    ''' <summary>
    ''' InitializeComponent has to stay the first step, because code that touches the controls
    ''' before it would find the WithEvents fields still Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even if disposing the container throws.
        Try
            ' When disposing is False the managed container is left alone, and components is
            ' Nothing if the designer never created one.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
