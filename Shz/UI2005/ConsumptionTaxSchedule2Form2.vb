Imports Jalnorex.Ixvorio.Framework.UI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmShzVR051Fuhyo21
    Inherits frmShz8PerTreePageBase

    'フォームのデザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The row 13 to 16 and 23 to 28 editors declared from here fall outside the row 18 to 22 name
    ''' pattern in SetEnabledControl, so that method never clears or disables them. If one is in
    ''' m_numericEditors, SetData writes it back only while it is not ReadOnly, because only pattern
    ''' matches ever enter m_disabledNumericEditors.
    ''' </summary>
    Friend WithEvents txtFhyo2_1Kingaku16X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2_1Kingaku15X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2_1Kingaku28X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2_1Kingaku27X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2_1Kingaku26X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2_1Kingaku24X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2_1Kingaku23X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2_1Kingaku14X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2_1Kingaku13X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' Because this is declared as JalnorexResultNumericEditor, it is collected into
    ''' m_resultNumericEditors rather than m_numericEditors. Unless GetSyudoResultEditors puts it in
    ''' the manual list, ShowData registers it with the overwrite controller, reading both the
    ''' column named by its name without "txt" and that column's "Kbn" flag.
    ''' </summary>
    Friend WithEvents txtFhyo2_1Kingaku1E As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    ''' <summary>
    ''' PageCheck focuses this editor after a passing check and PageAfterSelect selects it, so both
    ''' methods depend on this field by name.
    ''' </summary>
    Friend WithEvents txtFhyo2_1Kingaku1D As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo2_1Kingaku9E As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo2_1Kingaku9D As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblFhyo2_1Kingaku25x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku25x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The No2 labels and several x2 labels here are JalnorexTransparentLabel, while their partners
    ''' are JalnorexLabel, so the declared type must match the instance created for each field.
    ''' </summary>
    Friend WithEvents lblFhyo2_1Kingaku23No2 As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_1Kingaku23No1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine59 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo2_1Kingaku27x14x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_1Kingaku26x14x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_1Kingaku27x14x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku26x14x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku27x13 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku26x13 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Row 25 uses plain numeric editors in all four columns D, E, F and X. None of them is
    ''' registered with the overwrite controller or gets a Kbn flag written, so SetData saves them
    ''' by the ReadOnly rule alone.
    ''' </summary>
    Friend WithEvents txtFhyo2_1Kingaku25X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2_1Kingaku25F As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2_1Kingaku25E As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2_1Kingaku25D As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine56 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo2_1Kingaku27x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku27x9 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku26x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku26x9 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine64 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine70 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine74 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine71 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo2_1Kingaku11x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku11x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku12x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku12x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku27No2 As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_1Kingaku27No1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku28No2 As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_1Kingaku28No1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' In rows 11 and 12 the F and X columns are plain numeric editors, while D and E, declared
    ''' further down, are result editors. Changing a declared type moves the field from one save
    ''' loop to the other and changes which columns the row must hold.
    ''' </summary>
    Friend WithEvents txtFhyo2_1Kingaku12F As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2_1Kingaku11F As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2_1Kingaku12X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2_1Kingaku11X As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblFhyo2_1Kingaku26x5x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_1Kingaku26x6 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku26x5 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku26x4 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku26x7x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_1Kingaku26x7 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku26x8 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku27x5 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku27x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku27x5x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_1Kingaku27x6 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku27x7x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_1Kingaku27x7 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku27x8 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1Kingaku17x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1MenzeiUriage1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_1MenzeiUriage2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' txtFhyo2_1MenzeiUriage sits outside the numbered grid and carries no column letter, so any
    ''' code that builds names from a row number and a letter will not reach it.
    ''' </summary>
    Friend WithEvents txtFhyo2_1MenzeiUriage As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblFhyo2_1MenzeiUriage3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' SetData casts each of these to JalnorexNumericEditor to read DBValue, and for a non-manual
    ''' one it also writes IsOverWrite to the "Kbn" column. For example, txtFhyo2_1Kingaku12D stores
    ''' Fhyo2_1Kingaku12D and Fhyo2_1Kingaku12DKbn.
    ''' </summary>
    Friend WithEvents txtFhyo2_1Kingaku12D As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo2_1Kingaku12E As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo2_1Kingaku11E As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo2_1Kingaku11D As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor

    ''' <summary>数値入力欄</summary>
    Dim m_numericEditors() As JalnorexNumericEditor
    ''' <summary>
    ''' Initialize fills this array from the table's bound result editors, and ShowData and SetData
    ''' loop over it, so it must be set before either runs because a loop over Nothing throws.
    ''' MyDisposed resets it to Nothing.
    ''' </summary>
    Dim m_resultNumericEditors() As JalnorexResultNumericEditor
    ''' <summary>
    ''' Unlike the two arrays, these are Lists, so editors can be added or removed at run time
    ''' without resizing. A List keeps duplicates: adding the same editor twice leaves it in twice,
    ''' and one Remove takes out only the first copy.
    ''' </summary>
    Dim m_syudoResultNumericEditors As List(Of JalnorexResultNumericEditor)
    ''' <summary>
    ''' This only ever holds editors matching the row 18 to 22 pattern. Before the first ShowData it
    ''' is still empty, so SetData then saves only editable editors.
    ''' </summary>
    Dim m_disabledNumericEditors As List(Of JalnorexNumericEditor)
    ''' <summary>上書き制御</summary>
    Dim m_overWriteControler As New ShzOverWriteControler(Me)

End Class
