Option Strict On
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("10.1.4")> _
Partial Public Class frmShz8PerKazeiKeisanJigyo
    Inherits frmShz8PerTreePageBase

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Rows 28 to 32 each declare five numeric editors, suffixed A to E. Row 33 declares only an A
    ''' editor. Code that walks a row by suffix must not assume all five cells exist for every row.
    ''' Because every control here is declared WithEvents, a Handles clause on one of these fields
    ''' is attached whenever the field is assigned and detached when it is reassigned.
    ''' </summary>
    Friend WithEvents txtJigyoKazei28D As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei28C As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei28B As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei28A As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei28E As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' Rows 29 and 30 each add a text editor for an item name, a plain label and a transparent
    ''' label. No other row declares a name editor here.
    ''' </summary>
    Friend WithEvents txtJigyoKazeiName29 As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblJigyoKazei29x2 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblJigyoKazei29x1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtJigyoKazei29E As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei29D As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei29C As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei29B As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei29A As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblJigyoKazei30x1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtJigyoKazeiName30 As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblJigyoKazei30x2 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents txtJigyoKazei30D As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei30C As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei30B As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei30A As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei30E As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei31E As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei31D As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei31C As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei31B As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei31A As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' Rows 31 to 32 each have two plain labels (x1, x2) and one transparent label (x3), and row 33
    ''' has the same three. None of these rows has a name editor.
    ''' </summary>
    Friend WithEvents lblJigyoKazei31x3 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblJigyoKazei31x2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoKazei31x1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoKazei32x3 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblJigyoKazei32x2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoKazei32x1 As Framework.UI.JalnorexLabel
    Friend WithEvents txtJigyoKazei32A As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei32E As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei32D As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei32C As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei32B As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblJigyoKazei33x1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoKazei33x3 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblJigyoKazei33x2 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Row 33 has only the A cell, so code that builds B to E lists by name suffix will find no row
    ''' 33 entry in them.
    ''' </summary>
    Friend WithEvents txtJigyoKazei33A As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' Declaration order of these line controls does not set their drawing order. In Windows Forms
    ''' that follows their position in the parent's Controls collection.
    ''' </summary>
    Friend WithEvents JalnorexLine82 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine81 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine84 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine83 As Framework.UI.JalnorexLine
    Friend WithEvents pnlJigyoKazeiZeiTekiyoKbn As Framework.UI.JalnorexPanel
    Friend WithEvents lblKeihi As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLine85 As Framework.UI.JalnorexLine

    '金額AllTextBoxList
    Private m_KingakuAllList As New System.Collections.Generic.List(Of Framework.UI.JalnorexNumericEditor)

    '金額D入力TextBoxList
    Private m_KingakuDList As New System.Collections.Generic.List(Of Framework.UI.JalnorexNumericEditor)

    '金額E入力TextBoxList
    Private m_KingakuEList As New System.Collections.Generic.List(Of Framework.UI.JalnorexNumericEditor)

    '項目名List
    Private m_KamokuNameList As New System.Collections.Generic.List(Of Framework.UI.JalnorexTextEditor)

    ''' <summary>
    ''' As a Boolean field it starts as False until something assigns it.
    ''' </summary>
    Private m_IsFirstSet As Boolean

End Class
