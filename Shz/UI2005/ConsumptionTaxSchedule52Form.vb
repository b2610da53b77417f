' Declares the controls for one page of a tree-based form. The page is laid out as a grid of
' numeric editors for rows 6 to 11 and columns A to D, with labels, divider lines and lookup-style
' buttons alongside. The editor fields use two types: JalnorexNumericEditor and
' JalnorexResultNumericEditor. Code that walks the grid must therefore check which type each cell
' has. The class also keeps arrays of editors and of controls to disable. These arrays have no
' initializers, so they stay Nothing until something assigns them.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI

<ClassVersion("11.1.0")> _
Partial Public Class frmShz6ShuFuhyo52
	Inherits Shz.UI2005.frmShz8PerTreePageBase

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	''' <summary>
	''' Rows 9 to 11 have plain numeric editors in columns A to C. Being WithEvents fields, they can
	''' be wired with Handles clauses, and assigning a new control rebinds those handlers.
	''' </summary>
	Friend WithEvents txtFhyo5_2Kingaku11C As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtFhyo5_2Kingaku11B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtFhyo5_2Kingaku11A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtFhyo5_2Kingaku10C As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtFhyo5_2Kingaku10B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtFhyo5_2Kingaku10A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtFhyo5_2Kingaku9C As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtFhyo5_2Kingaku9B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtFhyo5_2Kingaku9A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
	''' <summary>
	''' Rows 7 to 12 each have two D-side editors. One is a Wariai editor of class
	''' JalnorexResultNumericEditor, and the other is a plain numeric editor such as
	''' txtFhyo5_2Kingaku11D. They are separate controls, so a value set on one does not appear in
	''' the other.
	''' </summary>
	Friend WithEvents txtFhyo5_2Kingaku11DWariai As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
	Friend WithEvents txtFhyo5_2Kingaku10DWariai As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
	Friend WithEvents txtFhyo5_2Kingaku9DWariai As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
	Friend WithEvents txtFhyo5_2Kingaku8DWariai As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
	''' <summary>
	''' This label is declared in the middle of the Wariai editors. These fields have no
	''' initializers, so their declaration order has no effect at runtime.
	''' </summary>
	Friend WithEvents lblInput3Sub1KbnD3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents txtFhyo5_2Kingaku7DWariai As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
	Friend WithEvents JalnorexLine40 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
	''' <summary>
	''' Rows 9 to 11 each get an x1 and an x2 label. Rows 10 and 11 also get a lblKomokuBango label.
	''' No such labels are declared for rows 6 to 8.
	''' </summary>
	Friend WithEvents lblFhyo5_2Kingaku11x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents lblFhyo5_2Kingaku11x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents lblKomokuBango11 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents lblFhyo5_2Kingaku10x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents lblFhyo5_2Kingaku10x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents lblKomokuBango10 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents txtFhyo5_2Kingaku11D As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
	Friend WithEvents JalnorexLine39 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
	''' <summary>
	''' In row 6, columns A to C are JalnorexResultNumericEditor, while 6D is a plain
	''' JalnorexNumericEditor. In rows 7 to 11, columns A to C are plain editors. Any loop or cast
	''' that treats every row the same will fail on row 6.
	''' </summary>
	Friend WithEvents txtFhyo5_2Kingaku6C As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
	Friend WithEvents txtFhyo5_2Kingaku6B As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
	Friend WithEvents txtFhyo5_2Kingaku6A As Jalnorex.Ixvorio.Framework.UI.JalnorexResultNumericEditor
	Friend WithEvents txtFhyo5_2Kingaku10D As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
	Friend WithEvents JalnorexLine37 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
	''' <summary>
	''' Rows 7 and 8 in columns A to C are declared interleaved, not in order. Their names, not
	''' their position, identify the cell.
	''' </summary>
	Friend WithEvents txtFhyo5_2Kingaku8C As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtFhyo5_2Kingaku7B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtFhyo5_2Kingaku7C As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtFhyo5_2Kingaku8B As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtFhyo5_2Kingaku8A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtFhyo5_2Kingaku7A As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
	Friend WithEvents lblFhyo5_2Kingaku9x1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	Friend WithEvents lblFhyo5_2Kingaku9x2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
	''' <summary>
	''' The D-column plain editors for rows 6 to 11 are spread through the field list: 11D and 10D
	''' are declared earlier, and 9D to 6D here.
	''' </summary>
	Friend WithEvents txtFhyo5_2Kingaku9D As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtFhyo5_2Kingaku8D As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtFhyo5_2Kingaku7D As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
	Friend WithEvents txtFhyo5_2Kingaku6D As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
	''' <summary>
	''' These 14 buttons are declared without WithEvents, so their Click handlers cannot use Handles
	''' and must be attached with AddHandler. They cover columns A to D for rows 6 to 8, only column
	''' D for rows 9 and 10, and nothing for row 11.
	''' </summary>
	Friend btnFhyo5_2Kingaku6A, btnFhyo5_2Kingaku6B, btnFhyo5_2Kingaku6C, btnFhyo5_2Kingaku6D, btnFhyo5_2Kingaku7A, btnFhyo5_2Kingaku7B, btnFhyo5_2Kingaku7C, btnFhyo5_2Kingaku7D, btnFhyo5_2Kingaku8A, btnFhyo5_2Kingaku8B, btnFhyo5_2Kingaku8C, btnFhyo5_2Kingaku8D, btnFhyo5_2Kingaku9D, btnFhyo5_2Kingaku10D As GrapeCity.Win.Input.Button

#Region "変換表、消費税額計算表を更新可としているフィールドと、更新不可としているフィールドを判別する機能を実装する"
	''' <summary>消費税増税前税額控除規定において自動計上を上書き可能としている論理成分グループ</summary>
	Private m_overWriteControler As New ShzOverWriteControler(Me)

	''' <summary>数値更新フィールド</summary>
	Private m_numericEditors() As JalnorexNumericEditor

	''' <summary>数値更新フィールド</summary>
	Private m_numericEditorsFuhyo4() As JalnorexNumericEditor

	''' <summary>結果更新フィールド</summary>
	Private m_resultNumericEditors() As JalnorexResultNumericEditor

	''' <summary>結果更新フィールド</summary>
	Private m_resultNumericEditorsFuhyo4() As JalnorexResultNumericEditor

	''' <summary>事業分類区分='1'のとき、使用不可とするコントロール配列</summary>
	Private m_disabledControlsByJigyoBunruiKubunFalse() As System.Windows.Forms.Control

	''' <summary>事業分類区分='0'のとき、使用不可とするコントロール配列</summary>
	Private m_disabledControlsByJigyoBunruiKubunTrue() As System.Windows.Forms.Control

	''' <summary>無効化状態にあるコントロール配列</summary>
	Private m_currentDisabledControls() As System.Windows.Forms.Control

	''' <summary>「消費税増税前課税標準」に値を上書きできるか否か</summary>
	Private m_canOverWriteKazeiHyojunGaku As Boolean
#End Region

End Class
