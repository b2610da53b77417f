Imports Jalnorex.Ixvorio.Framework.UI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmShzVR030Fuhyo21
    Inherits frmShz8PerTreePageBase

    'Windows フォーム デザイナで必要です。

    Friend WithEvents txtFhyo2_1Kingaku17X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2_1Kingaku14X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2_1Kingaku13X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' Rows 21 to 26 fall outside the rows 16 to 20 pattern, so SetEnabledControl's row 16 to 20
    ''' branch never clears or disables these X editors.
    ''' </summary>
    Friend WithEvents txtFhyo2_1Kingaku26X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2_1Kingaku25X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2_1Kingaku24X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2_1Kingaku22X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' The rows 16 to 20 pattern skips 21X because "21" fits neither "1[6-9]" nor "20".
    ''' </summary>
    Friend WithEvents txtFhyo2_1Kingaku21X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2_1Kingaku12X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2_1Kingaku11X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' Rows 1 and 9 use result editors in D and E and ordinary numeric editors in X and F, the same
    ''' split as rows 10, 24 and 25.
    ''' </summary>
    Friend WithEvents txtFhyo2_1Kingaku1E As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    ''' <summary>
    ''' Kingaku1D is the field PageCheck focuses after a successful check. As a result editor
    ''' outside the manual list, ShowData puts it under the overwrite controller, so the row needs a
    ''' Fhyo2_1Kingaku1DKbn column.
    ''' </summary>
    Friend WithEvents txtFhyo2_1Kingaku1D As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    ''' <summary>
    ''' Unless GetSyudoResultEditors lists them as manual, these row 9 result editors read and write
    ''' their overwrite flag in Fhyo2_1Kingaku9EKbn and Fhyo2_1Kingaku9DKbn.
    ''' </summary>
    Friend WithEvents txtFhyo2_1Kingaku9E As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo2_1Kingaku9D As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblFhyo2_1Kingaku23x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku23x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku23No2 As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_1Kingaku23No1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine59 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo2_1Kingaku25x10x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_1Kingaku24x10x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_1Kingaku25x10x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku24x10x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku25x9 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku24x9 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Row 23 has ordinary numeric editors in all four columns, like rows 13 to 22 and row 26.
    ''' </summary>
    Friend WithEvents txtFhyo2_1Kingaku23X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' The column read and written for each editor is its name without "txt", e.g.
    ''' Fhyo2_1Kingaku23F. SetData saves these unless they are ReadOnly and not listed in
    ''' m_disabledNumericEditors.
    ''' </summary>
    Friend WithEvents txtFhyo2_1Kingaku23F As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2_1Kingaku23E As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2_1Kingaku23D As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine56 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo2_1Kingaku25x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku25x5 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku24x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku24x5 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

#Region "frmShzVR030Fuhyo21"
    ''' <summary>部品の一覧</summary>
    Private m_numericEditors() As JalnorexNumericEditor
    ''' <summary>
    ''' m_numericEditors and m_resultNumericEditors are arrays, so their length is fixed once
    ''' created. Adding or removing an editor field means building the array that holds it again at
    ''' the new length.
    ''' </summary>
    Private m_resultNumericEditors() As JalnorexResultNumericEditor
    ''' <summary>
    ''' One controller lives as long as the form. ShowData adds every non-manual result editor to
    ''' it, and MyDisposed sets it to Nothing, so ShowData must not run after disposal.
    ''' </summary>
    Private m_overWriteControler As New ShzOverWriteControler(Me)

#End Region

End Class
