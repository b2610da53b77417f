Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 課税仕入
''' </summary>
<ClassVersion("10.2.0")> _
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmShz8PerKazeiShiire
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblJigyoShotoku2x4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoShotoku2x3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoShotoku2x2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoShotoku2x1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoShotoku1x6 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoShotoku1x5 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoShotoku1x4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoShotoku1x3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoShotoku1x2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoShotoku1x1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine5 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    ''' <summary>
    ''' These editors are declared as JalnorexResultNumericEditor, not JalnorexNumericEditor.
    ''' Rows 1, 2, 4 and 5, and the B and C cells of rows 3 and 6, use a different editor type
    ''' from the input rows. Changing a field's type here must also be reflected in the array it
    ''' is collected into.
    ''' </summary>
    Friend WithEvents txtKazeiShiireKingaku4 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKazeiShiireKingaku1 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKazeiShiireKingaku6C As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKazeiShiireKingaku3C As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKazeiShiireKingaku6B As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKazeiShiireKingaku3B As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtKazeiShiireKingaku5 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lineY4 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtKazeiShiireKingaku2 As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lineY1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblYen3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblYen2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The plain editors for rows 3, 6, 9 and 12 are JalnorexNumericEditor, even though the B
    ''' and C cells of rows 3 and 6 are result editors. Code that treats a whole row uniformly
    ''' has to handle both types.
    ''' </summary>
    Friend WithEvents txtKazeiShiireKingaku12 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKazeiShiireKingaku9 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKazeiShiireKingaku6 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblYen1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtKazeiShiireKingaku3 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKazeiShiireKingaku11 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKazeiShiireKingaku8 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKazeiShiireKingaku10 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKazeiShiireKingaku7 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKazeiShiireKingaku12No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiShiireKingaku8No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiShiireKingaku11No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiShiireKingaku7No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiShiireKingaku4No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiShiireKingaku10No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiShiireKingaku6No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiShiireKingaku3No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiShiireKingaku9No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiShiireKingaku5No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiShiireKingaku2No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiShiireKingaku1No As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine11 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lineY3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblHeaderKingakuC2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblHeaderKingakuC1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblHeaderKingakuB2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblHeaderKingakuB1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblHeaderKomoku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine4 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine2 As Framework.UI.JalnorexLine

#Region " メンバー "

    ''' <summary>上書き制御</summary>
    Private m_overWriteControler As New ShzOverWriteControler(Me)
    ''' <summary>数値入力欄</summary>
    Private m_numericEditors As JalnorexNumericEditor()
    ''' <summary>
    ''' This array is kept apart from m_numericEditors because its element type is
    ''' JalnorexResultNumericEditor. The editors for rows 1, 2, 4 and 5, and for 3B, 3C, 6B and
    ''' 6C, have this type. The plain editors for rows 3, 6 and 7 to 16 do not, so the two kinds
    ''' cannot be swapped by name pattern alone.
    ''' </summary>
    Private m_resultNumericEditors As JalnorexResultNumericEditor()

    ''' <summary>
    ''' Both group arrays are typed JalnorexNumericEditor(). The B column editors for rows 9, 12
    ''' and 13 fit that type as declared. The ones for rows 3 and 6 are result editors and fit
    ''' only if JalnorexResultNumericEditor derives from JalnorexNumericEditor. Check this
    ''' before adding them here, or the assignment will not compile.
    ''' </summary>
    Private m_groupBNumericEditors As JalnorexNumericEditor()
    ''' <summary>
    ''' Same typing rule as the group B array. The C column editors for rows 3 and 6 are result
    ''' editors, while those for rows 9, 12 and 13 are plain numeric editors.
    ''' </summary>
    Private m_groupCNumericEditors As JalnorexNumericEditor()

#End Region

End Class
