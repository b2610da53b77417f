' Declares, as designer-generated WithEvents fields, the panels, labels, rule lines and editors of
' a page derived from frmShz8PerTreePageBase, with the row number carried in each control name,
' plus private fields for an overwrite controller and three editor arrays. WithEvents means any
' Handles clause on these fields is rewired whenever a field is reassigned. The controller is
' built in a field initializer with Me, so it exists before any constructor body runs. The three
' arrays have no size, so they stay Nothing until filled, and each accepts only its own editor
' type, which is why the mix of editor types across rows matters.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports System.Windows.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmShzVR060KazeiUriage
    Inherits frmShz8PerTreePageBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblKazeiUriageKingaku12 As JalnorexLabel
    ''' <summary>
    ''' Row 11 pairs an amount editor with a Zeikomi editor, both JalnorexNumericEditor, and no D or
    ''' F editor is declared with a row-11 suffix.
    ''' </summary>
    Friend WithEvents txtKazeiUriageZeikomi11 As JalnorexNumericEditor
    ''' <summary>
    ''' JalnorexLine names carry only a serial number and no row, so which row a line borders cannot
    ''' be told from its name.
    ''' </summary>
    Friend WithEvents JalnorexLine40 As JalnorexLine
    Friend WithEvents txtKazeiUriageKingaku11 As JalnorexNumericEditor
    Friend WithEvents pnlInput5 As JalnorexPanel
    Friend WithEvents JalnorexLine52 As JalnorexLine
    Friend WithEvents JalnorexLine7 As JalnorexLine
    Friend WithEvents lblKazeiUriageKingaku10No As JalnorexLabel
    Friend WithEvents JalnorexLine55 As JalnorexLine
    Friend WithEvents JalnorexLine23 As JalnorexLine
    Friend WithEvents JalnorexLine30 As JalnorexLine
    Friend WithEvents JalnorexLine31 As JalnorexLine
    ''' <summary>
    ''' Row 10 is alone in pnlInput5 and uses JalnorexNumericEditor for the input, D and F editors
    ''' alike.
    ''' </summary>
    Friend WithEvents txtKazeiUriageKingaku10F As JalnorexNumericEditor
    Friend WithEvents JalnorexLine25 As JalnorexLine
    Friend WithEvents JalnorexLine374 As JalnorexLine
    Friend WithEvents JalnorexLine375 As JalnorexLine
    Friend WithEvents txtKazeiUriageKingaku10 As JalnorexNumericEditor
    Friend WithEvents txtKazeiUriageKingaku10D As JalnorexNumericEditor
    Friend WithEvents lblKazeiUriageKingaku10 As JalnorexLabel
    Friend WithEvents pnlInput2 As JalnorexPanel
    Friend WithEvents JalnorexLine27 As JalnorexLine
    Friend WithEvents JalnorexLine61 As JalnorexLine
    Friend WithEvents JalnorexLine41 As JalnorexLine
    ''' <summary>
    ''' The Fx and Dx labels follow a group-number, x, index pattern: 2x1 and 2x2 here match the
    ''' suffix of pnlInput2, and 3x1 and 3x2 further down match pnlInput3.
    ''' </summary>
    Friend WithEvents lblFx2x1 As JalnorexLabel
    Friend WithEvents lblFx2x2 As JalnorexLabel
    Friend WithEvents JalnorexLine2 As JalnorexLine
    Friend WithEvents lblDx2x2 As JalnorexLabel
    Friend WithEvents JalnorexLine50 As JalnorexLine
    Friend WithEvents lblDx2x1 As JalnorexLabel
    Friend WithEvents JalnorexLine13 As JalnorexLine
    Friend WithEvents JalnorexLine104 As JalnorexLine
    Friend WithEvents lblKazeiUriageKingaku3No As JalnorexLabel
    Friend WithEvents txtKazeiUriageKingaku3 As JalnorexNumericEditor
    ''' <summary>
    ''' Row 3 declares both its D and its F editor as JalnorexResultNumericEditor, so these two fit
    ''' m_resultNumericEditors and not m_numericEditors, unlike the D editors of rows 4 to 10.
    ''' </summary>
    Friend WithEvents txtKazeiUriageKingaku3D As JalnorexResultNumericEditor
    Friend WithEvents JalnorexLine34 As JalnorexLine
    ''' <summary>
    ''' Header labels end in the group number, so lblHeaderFudosan2 and lblHeaderKingaku2 head the
    ''' row-3 block and lblHeaderKingaku3 heads the block that holds rows 4 to 6.
    ''' </summary>
    Friend WithEvents lblHeaderFudosan2 As JalnorexLabel
    Friend WithEvents lblKazeiUriageKingaku3 As JalnorexLabel
    Friend WithEvents txtKazeiUriageKingaku3F As JalnorexResultNumericEditor
    Friend WithEvents JalnorexLine47 As JalnorexLine
    Friend WithEvents lblHeaderKingaku2 As JalnorexLabel
    Friend WithEvents pnlInput3 As JalnorexPanel
    Friend WithEvents JalnorexLine17 As JalnorexLine
    Friend WithEvents JalnorexLine18 As JalnorexLine
    Friend WithEvents JalnorexLine38 As JalnorexLine
    Friend WithEvents JalnorexLine60 As JalnorexLine
    Friend WithEvents JalnorexLine4 As JalnorexLine
    Friend WithEvents JalnorexLine66 As JalnorexLine
    Friend WithEvents JalnorexLine1 As JalnorexLine
    Friend WithEvents JalnorexLine48 As JalnorexLine
    Friend WithEvents JalnorexLine45 As JalnorexLine
    ''' <summary>
    ''' This is the only JalnorexTextEditor declared on the page, so it is the only control here
    ''' that fits m_textEditors.
    ''' </summary>
    Friend WithEvents txtKazeiUriageShotokuName As JalnorexTextEditor
    Friend WithEvents lblFx3x1 As JalnorexLabel
    Friend WithEvents lblFx3x2 As JalnorexLabel
    Friend WithEvents lblDx3x2 As JalnorexLabel
    Friend WithEvents lblDx3x1 As JalnorexLabel
    Friend WithEvents JalnorexLine106 As JalnorexLine
    Friend WithEvents JalnorexLine158 As JalnorexLine
    Friend WithEvents lblKazeiUriageKingaku5No As JalnorexLabel
    ''' <summary>
    ''' The shotoku-name headers use the same 3x1 and 3x2 indexing as the Fx and Dx labels, grouping
    ''' them with txtKazeiUriageShotokuName and rows 4 to 6.
    ''' </summary>
    Friend WithEvents lblHeaderShotokuName3x1 As JalnorexLabel
    Friend WithEvents lblKazeiUriageKingaku6No As JalnorexLabel
    Friend WithEvents lblKazeiUriageKingaku4No As JalnorexLabel
    Friend WithEvents txtKazeiUriageKingaku4 As JalnorexNumericEditor
    ''' <summary>
    ''' Rows 6 and 9 declare both the D and the F editor as JalnorexNumericEditor. Their neighbours
    ''' in the same panels use a JalnorexResultNumericEditor for F, so code written for rows 4, 5, 7
    ''' and 8 does not apply to these two unchanged.
    ''' </summary>
    Friend WithEvents txtKazeiUriageKingaku6F As JalnorexNumericEditor
    Friend WithEvents txtKazeiUriageKingaku5 As JalnorexNumericEditor
    Friend WithEvents txtKazeiUriageKingaku6 As JalnorexNumericEditor
    Friend WithEvents lblKazeiUriageKingaku4 As JalnorexLabel
    Friend WithEvents lblKazeiUriageKingaku5 As JalnorexLabel
    Friend WithEvents lblKazeiUriageKingaku6 As JalnorexLabel
    Friend WithEvents lblHeaderShotokuName3x2 As JalnorexLabel
    Friend WithEvents lblHeaderKingaku3 As JalnorexLabel
    Friend WithEvents JalnorexLine20 As JalnorexLine
    ''' <summary>
    ''' pnlBase is the only panel without a number.
    ''' </summary>
    Friend WithEvents pnlBase As JalnorexPanel
    Friend WithEvents JalnorexLine56 As JalnorexLine
    Friend WithEvents JalnorexLine12 As JalnorexLine
    Friend WithEvents txtKazeiUriageKingaku6D As JalnorexNumericEditor
    Friend WithEvents txtKazeiUriageKingaku4D As JalnorexNumericEditor
    ''' <summary>
    ''' Rows 7, 8 and 9 appear in this block only through their D and F editors, with no plain
    ''' txtKazeiUriageKingaku7, 8 or 9 declared.
    ''' </summary>
    Friend WithEvents txtKazeiUriageKingaku9D As JalnorexNumericEditor
    Friend WithEvents txtKazeiUriageKingaku7D As JalnorexNumericEditor
    Friend WithEvents txtKazeiUriageKingaku8F As JalnorexResultNumericEditor
    Friend WithEvents txtKazeiUriageKingaku7F As JalnorexResultNumericEditor
    Friend WithEvents txtKazeiUriageKingaku8D As JalnorexNumericEditor
    Friend WithEvents txtKazeiUriageKingaku5F As JalnorexResultNumericEditor
    ''' <summary>
    ''' Rows 4, 5, 7 and 8 mix editor types. The F editor is a JalnorexResultNumericEditor and the D
    ''' editor is a plain JalnorexNumericEditor, so the two halves of one row need different
    ''' handling.
    ''' </summary>
    Friend WithEvents txtKazeiUriageKingaku4F As JalnorexResultNumericEditor
    ''' <summary>
    ''' Every D editor for rows 4 to 10 is a JalnorexNumericEditor, while row 3's D editor is a
    ''' JalnorexResultNumericEditor. A loop over D editors typed to one class must therefore treat
    ''' row 3 separately; casting all of them to the same type would fail.
    ''' </summary>
    Friend WithEvents txtKazeiUriageKingaku5D As JalnorexNumericEditor

#Region "システム変数定義部"

    ''' <summary>上書きコントローラー</summary>
    ''' <remarks></remarks>
    Private m_overWriteControler As New ShzOverWriteControler(Me)

    ''' <summary>数値二段編集欄コントロール格納用</summary>
    ''' <remarks></remarks>
    Private m_resultNumericEditors() As JalnorexResultNumericEditor

    ''' <summary>数値編集欄コントロール格納用</summary>
    ''' <remarks></remarks>
    Private m_numericEditors() As JalnorexNumericEditor

    ''' <summary>テキスト編集欄コントロール格納用</summary>
    ''' <remarks></remarks>
    Private m_textEditors() As JalnorexTextEditor
#End Region

End Class
