Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmShzVR051Fuhyo23
    Inherits frmShz8PerTreePageBase

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The line and label fields from here on are layout only: none of the load, save, check or
    ''' enable methods refers to them by name, so they can be moved or restyled without touching
    ''' that logic.
    ''' </summary>
    Friend WithEvents JalnorexLine56 As Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo2_3Kingaku27x2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_3Kingaku27x9 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_3Kingaku26x2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_3Kingaku26x9 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine33 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine64 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine71 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine70 As Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo2_3Kingaku11x1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_3Kingaku11x2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_3Kingaku12x2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_3Kingaku12x1 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' These column C editors of rows 11 and 12 do not match the rows 18 to 22 pattern in
    ''' SetEnabledControl, so that method never clears or disables them, and SetData writes them
    ''' back whenever they are not read-only.
    ''' </summary>
    Friend WithEvents txtFhyo2_3Kingaku11C As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2_3Kingaku12C As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblFhyo2_3Kingaku26x7x2 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_3Kingaku26x5x2 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_3Kingaku26x6 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_3Kingaku26x8 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_3Kingaku26x4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_3Kingaku27x4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_3Kingaku26x7x1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_3Kingaku26x5 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_3Kingaku27x7x2 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_3Kingaku27x5x2 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_3Kingaku27x8 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_3Kingaku27x6 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_3Kingaku28No2 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_3Kingaku27No2 As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_3Kingaku28No1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_3Kingaku27No1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_3Kingaku27x5 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_3Kingaku27x7x1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_3Kingaku17x2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_3MenzeiUriage2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_3MenzeiUriage1 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' This amount has a single cell with no A, B or C suffix, so it is not split by rate
    ''' column.
    ''' </summary>
    Friend WithEvents txtFhyo2_3MenzeiUriage As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblFhyo2_3MenzeiUriage3 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Rows 11 and 12 repeat the pattern of rows 1, 9 and 10: result editors in A and B, and
    ''' the plain editors txtFhyo2_3Kingaku11C and 12C in column C.
    ''' </summary>
    Friend WithEvents txtFhyo2_3Kingaku12B As Framework.UI.JalnorexResultNumericEditor
    ''' <summary>
    ''' The data column is found by dropping "txt" from the control name, so renaming this control
    ''' also requires renaming column Fhyo2_3Kingaku12A and its flag column Fhyo2_3Kingaku12AKbn.
    ''' Otherwise the row lookup by name in ShowData and SetData throws.
    ''' </summary>
    Friend WithEvents txtFhyo2_3Kingaku12A As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo2_3Kingaku11B As Framework.UI.JalnorexResultNumericEditor
    ''' <summary>
    ''' Unless GetSyudoResultEditors returns it, this editor's overwrite state is loaded from and
    ''' saved to its Kbn column, so a user override still holds after a save and reload.
    ''' </summary>
    Friend WithEvents txtFhyo2_3Kingaku11A As Framework.UI.JalnorexResultNumericEditor

    ''' <summary>数値入力欄</summary>
    Private m_numericEditors As JalnorexNumericEditor()

    ''' <summary>計算結果欄</summary>
    Private m_resultNumericEditors As JalnorexResultNumericEditor()

    ''' <summary>上書き制御</summary>
    Private m_overWriteControler As New ShzOverWriteControler(Me)
End Class
