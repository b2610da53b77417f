' Designer-generated half of a partial form class that derives from frmShz8PerTreePageBase. It
' declares the form's labels, lines, a panel and a fix-guide control, plus private editor arrays
' and an overwrite controller. The constructor builds the controls through InitializeComponent.
' Dispose releases the designer's component container before handing off to the base class.
' Because the child controls are Friend WithEvents fields, event handlers in the other half of the
' class can attach to them with Handles clauses.
<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("11.1.1")> _
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmShzV272KazeiShiire
    Inherits frmShz8PerTreePageBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These and the other controls are Friend WithEvents fields. Assigning a new control to one of
    ''' them moves any Handles-bound handlers to that control, so replace these fields only through
    ''' designer-style assignment.
    ''' </summary>
    Friend WithEvents lblKazeiShiireKingaku16_No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiShiireKingaku9_No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiShiireKingaku10_No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiShiireKingaku11_No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiShiireKingaku12_No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiShiireKingaku13_No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiShiireKingaku14_No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiShiireKingaku4_No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiShiireKingaku5_No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiShiireKingaku6_No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiShiireKingaku7_No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiShiireKingaku8_No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiShiireKingaku2_No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiShiireKingaku3_No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiShiireKingaku1_No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Plain and numbered labels sit side by side, such as lblShouhizeigaku and lblShouhizeigaku1,
    ''' or AgricultureLabel and AgricultureLabel1. Each is a separate control with its own field, so
    ''' changing one does not affect its partner.
    ''' </summary>
    Friend WithEvents lblShouhizeigaku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiShiireKingaku16 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiShiireKingaku15 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiShiireKingaku14 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiShiireKingaku13 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiShiireKingaku12 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiShiireKingaku11 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiShiireKingaku10 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents AgricultureLabel As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents SalesLabel As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblShiiredaka As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiShiireKingaku2_1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiShiireKingaku17_1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents pnlKaribarai As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents lblKazeiShiireKaribarai As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKirisute As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents ItemLabel As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Line controls named with a JalnorexLine prefix draw the form's ruled layout. Their numbers
    ''' are not in sequence, so don't infer order or position from the suffix.
    ''' </summary>
    Friend WithEvents JalnorexLine37 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine31 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine32 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine40 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine41 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine42 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine43 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine44 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine58 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine57 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine45 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine47 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine56 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine55 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine54 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine53 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine52 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine51 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine50 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine49 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine48 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine46 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    ''' <summary>
    ''' These use the transparent label type rather than JalnorexLabel. They are a separate set from
    ''' the same-numbered lblKazeiShiireKingaku labels.
    ''' </summary>
    Friend WithEvents lblKazeiShiireKingaku1_3 As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKazeiShiireKingaku2_3 As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKazeiShiireKingaku3_3 As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKazeiShiireKingaku6_3 As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKazeiShiireKingaku5_3 As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKazeiShiireKingaku4_3 As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents AgricultureLabel1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblShouhizeigaku1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclFixGuide As Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide

    ''' <summary>
    ''' The field initializer passes Me to the controller. VB runs it after the base constructor but
    ''' before the constructor body, so the controller gets the form before InitializeComponent has
    ''' created any child controls.
    ''' </summary>
    Private m_overWriteControler As New ShzOverWriteControler(Me)
    ''' <summary>計算結果欄</summary>
    Private m_resultNumericEditors() As Framework.UI.JalnorexResultNumericEditor
    Private m_numericEditors() As Framework.UI.JalnorexNumericEditor
    Private m_textEditors() As Framework.UI.JalnorexTextEditor

    ''' <summary>
    ''' InitializeComponent must run here, before anything uses the WithEvents fields, because those
    ''' fields stay Nothing until it creates the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally ensures MyBase.Dispose still runs if disposing the component container
        ' throws, so the base form's own cleanup is never skipped.
        Try
            ' When disposing is False the call comes from finalization, so the managed container
            ' is left alone. The container may also be Nothing if the designer added no
            ' components, and the Nothing check covers that case.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
