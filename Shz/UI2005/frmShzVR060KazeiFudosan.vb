' Declares the controls of a form page built on frmShz8PerTreePageBase: line shapes, labels, one
' panel and seven numeric editors, plus two editor arrays. The DesignerGenerated attribute marks
' the class as designer output, so control fields are normally added or renamed through the
' designer rather than by hand. Each control field is WithEvents, which lets a method with a
' matching Handles clause receive that control's events.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmShzVR060KazeiFudosan
    Inherits frmShz8PerTreePageBase

    ''' <summary>
    ''' Holds non-visual components so they can be disposed together with the form; it stays Nothing
    ''' until something assigns it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Friend WithEvents JalnorexLine93 As Framework.UI.JalnorexLine
    Friend WithEvents lblYenA As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine94 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine95 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' Declared as a transparent label type, unlike the plain labels around it.
    ''' </summary>
    Friend WithEvents lblShunyuKingaku As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFudosanKazei1No As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine97 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine99 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine101 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine102 As Framework.UI.JalnorexLine
    Friend WithEvents lblInput1Gx1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine129 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine126 As Framework.UI.JalnorexLine
    Friend WithEvents lblYenG As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine47 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine50 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine1 As Framework.UI.JalnorexLine
    Friend WithEvents lblInput2Gx2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblInput2Gx3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblInput2Gx1 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The numeric editors carry the suffixes 5G, 7G and 10G through 14G; numbers such as 6G, 8G
    ''' and 9G have no editor declared here.
    ''' </summary>
    Friend WithEvents txtFudosanKazei14G As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei13G As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei12G As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei11G As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei10G As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei7G As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFudosanKazei5G As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine3 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine2 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine16 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' Declared like the other controls; nothing in this class places any control inside it.
    ''' </summary>
    Friend WithEvents pnlMain As Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine37 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine36 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine33 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine32 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine52 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine51 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine41 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine34 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine19 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine53 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine59 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine60 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine61 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine62 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine63 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine64 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine65 As Framework.UI.JalnorexLine

    ''' <summary>
    ''' Both arrays are declared without a size, so they are Nothing until assigned, and any code
    ''' that loops over them must check for that first.
    ''' </summary>
    Private m_numericEditors() As Framework.UI.JalnorexNumericEditor
    Private m_textEditors() As Framework.UI.JalnorexTextEditor

End Class
