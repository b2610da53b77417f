' Designer-generated part of a form that extends frmShz8PerTreePageBase and declares its labels
' and numeric editors. It also holds a ShzOverWriteControler built with the form itself, plus one
' array typed for plain numeric editors and one for result editors.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmShz10PerT05x03x
    Inherits frmShz8PerTreePageBase

    ''' <summary>
    ''' Component container field; it stays Nothing until the designer's initialization code assigns
    ''' it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to this control's events, and assigning a new control
    ''' to the field moves those handlers to it.
    ''' </summary>
    Friend WithEvents lblKingaku19x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtKingaku19 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKingaku20 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKingaku17 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKingaku16_1 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKingaku16_2 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKingaku15_1 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKingaku15_2 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKingaku11_1 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKingaku16x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtKingaku11_2 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKingaku16x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtKingaku18 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKingaku18No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiUriageRate3x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtKingaku13_2 As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKingaku11_2Yen As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKingaku11_1Yen As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKingaku17x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' These three are declared as JalnorexResultNumericEditor, the element type of
    ''' m_resultNumericEditors, not as the plain editors above.
    ''' </summary>
    Friend WithEvents txtKingaku14_2 As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKingaku12_2 As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKingaku12_1 As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor

    ''' <summary>
    ''' ShzOverWriteControler
    ''' </summary>
    Private m_shzOverWriteControler As New ShzOverWriteControler(Me)

    ''' <summary>
    ''' Both arrays stay Nothing until assigned, so code that loops over them must run after they
    ''' are filled.
    ''' </summary>
    Private m_numericEditors As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
    Private m_resultNumericEditors As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor()

End Class
