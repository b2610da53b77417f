Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway

''' <summary>
''' 消費税申告書－一般用 付表2－2
''' </summary>
''' <remarks></remarks>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmShzVR051Fuhyo22
    Inherits frmShz8PerTreePageBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Where a row 26 label has both an x1 and an x2 form, as with 26x10, 26x12 and 26x14, the x1
    ''' part is a JalnorexLabel and the x2 part a JalnorexTransparentLabel, while unsuffixed labels
    ''' such as 26x3 and 26x9 are plain JalnorexLabel.
    ''' </summary>
    Friend WithEvents lblFhyo2_2Kingaku26x10x1 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_2Kingaku26x3 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_2Kingaku26x14x2 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_2Kingaku26x12x2 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_2Kingaku26x14x1 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_2Kingaku26x12x1 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_2Kingaku26x13 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_2Kingaku26x9 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_2Kingaku26x11 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_2Kingaku27x2 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Row 27 repeats the row 26 split: 27x10, 27x12 and 27x14 each pair an x1 JalnorexLabel with
    ''' an x2 JalnorexTransparentLabel.
    ''' </summary>
    Friend WithEvents lblFhyo2_2Kingaku27x10x2 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_2Kingaku27x10x1 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_2Kingaku27x9 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_2Kingaku27x3 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_2Kingaku27x12x2 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_2Kingaku27x12x1 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_2Kingaku27x11 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_2Kingaku27x14x2 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_2Kingaku27x14x1 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_2Kingaku27x13 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_2Kingaku25x2 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_2Kingaku25x1 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The No suffix follows the same rule as x1 and x2: No1 is a JalnorexLabel and No2 a
    ''' JalnorexTransparentLabel, and rows 27 and 28 below follow it as well.
    ''' </summary>
    Friend WithEvents lblFhyo2_2Kingaku23No2 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_2Kingaku23No1 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The four row 25 editors fall outside the pattern txtFhyo2_2Kingaku(1[8-9]|2[0-2])([A-C]|X)$
    ''' that SetEnabledControl uses to pick its input controls, so that method never clears,
    ''' disables or lists them as disabled.
    ''' </summary>
    Friend WithEvents txtFhyo2_2Kingaku25X As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2_2Kingaku25C As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2_2Kingaku25B As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2_2Kingaku25A As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine80 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine79 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine82 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine81 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    ''' <summary>
    ''' Unlike the row 26 and 27 pairs, both the x1 and the x2 labels for rows 11 and 12 are plain
    ''' JalnorexLabel, so neither of them is a JalnorexTransparentLabel.
    ''' </summary>
    Friend WithEvents lblFhyo2_2Kingaku11x1 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_2Kingaku11x2 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_2Kingaku12x2 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_2Kingaku12x1 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' 12X and 11X end in X, a column suffix that SetEnabledControl's pattern accepts beside A to
    ''' C, but their row numbers fall outside 18 to 22, so neither they nor 11A to 11C are ever
    ''' matched by that filter.
    ''' </summary>
    Friend WithEvents txtFhyo2_2Kingaku12X As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2_2Kingaku11X As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2_2Kingaku11C As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2_2Kingaku11B As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2_2Kingaku11A As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblFhyo2_2Kingaku28No2 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_2Kingaku28No1 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_2Kingaku27No2 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_2Kingaku27No1 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_2Kingaku26x7x2 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_2Kingaku26x5x2 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_2Kingaku26x6 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_2Kingaku26x4 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_2Kingaku26x8 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' This name begins with llbl, while its partner lblFhyo2_2Kingaku26x5x2 and the matching
    ''' pair under row 27 begin with lbl. A match anchored on the lbl prefix will miss it.
    ''' </summary>
    Friend WithEvents llblFhyo2_2Kingaku26x5x1 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' This label has no x1 suffix, though its partner 26x7x2 has x2; the same holds for 27x7 and
    ''' 27x7x2 below, while 27x5 does use the x1 form.
    ''' </summary>
    Friend WithEvents lblFhyo2_2Kingaku26x7 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_2Kingaku27x4 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_2Kingaku27x7 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_2Kingaku27x7x2 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_2Kingaku27x5x2 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo2_2Kingaku27x6 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_2Kingaku27x8 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo2_2Kingaku27x5x1 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' 17x2 is a JalnorexLabel rather than a JalnorexTransparentLabel, so the x2 suffix alone does
    ''' not tell which label type a control has.
    ''' </summary>
    Friend WithEvents lblFhyo2_2Kingaku17x2 As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' These three are declared as JalnorexResultNumericEditor, the element type of
    ''' m_resultNumericEditors, while 12X beside them is a JalnorexNumericEditor, the type that
    ''' m_numericEditors, SetEnabledControl's loop and m_disabledNumericEditors use; row 12
    ''' therefore mixes the two editor types.
    ''' </summary>
    Friend WithEvents txtFhyo2_2Kingaku12C As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo2_2Kingaku12B As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo2_2Kingaku12A As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
    ''' <summary>
    ''' 1C and 9C do not match SetEnabledControl's pattern either: a leading 1 there must be
    ''' followed by 8 or 9, so txtFhyo2_2Kingaku1C is rejected even though its row number begins
    ''' with 1.
    ''' </summary>
    Friend WithEvents txtFhyo2_2Kingaku1C As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo2_2Kingaku9C As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor

#Region " フィールド "

    ''' <summary>
    ''' 数値エディタ配列
    ''' </summary>
    ''' <remarks></remarks>
    Private m_numericEditors() As JalnorexNumericEditor

    ''' <summary>
    ''' 数値エディタ配列
    ''' </summary>
    ''' <remarks></remarks>
    Private m_resultNumericEditors() As JalnorexResultNumericEditor

    ''' <summary>
    ''' 使用不可数値エディタリスト
    ''' </summary>
    ''' <remarks></remarks>
    Private m_disabledNumericEditors As List(Of JalnorexNumericEditor)

    ''' <summary>
    ''' 上書き制御
    ''' </summary>
    ''' <remarks></remarks>
    Private m_overWriteControler As New ShzOverWriteControler(Me)

#End Region

End Class
