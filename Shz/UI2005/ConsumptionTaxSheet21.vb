' Declares, in one part of a partial form class that derives from frmShz8PerTreePageBase, the
' component container, the numeric editor fields the form works with, and its overwrite-control
' state.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.UI2005.ShzUiConst

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmShz10PerFuhyo21
    Inherits frmShz8PerTreePageBase

    ''' <summary>
    ''' Has no initializer, so it stays Nothing until something assigns it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets methods of this class handle these editors' events through Handles clauses;
    ''' the declaration order does not follow the numeric suffixes.
    ''' </summary>
    Friend WithEvents txtFhyo2_1Kingaku17X As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2_1Kingaku14X As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2_1Kingaku13X As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2_1Kingaku25X As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2_1Kingaku24X As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2_1Kingaku23X As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2_1Kingaku22X As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2_1Kingaku21X As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2_1Kingaku12X As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2_1Kingaku11X As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' These four use the result editor type, not the plain numeric editor above, and are declared
    ''' WithEvents in the same way.
    ''' </summary>
    Friend WithEvents txtFhyo2_1Kingaku1E As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo2_1Kingaku1D As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo2_1Kingaku9E As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo2_1Kingaku9D As Framework.UI.JalnorexResultNumericEditor

    ''' <summary>上書き制御</summary>
    Private m_shzOverWriteControler As New ShzOverWriteControler(Me)

    ''' <summary>
    ''' Has no initializer, so it starts False.
    ''' </summary>
    Private m_isUseOverWrite As Boolean

End Class
