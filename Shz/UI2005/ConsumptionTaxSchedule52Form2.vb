' Declares the controls and working fields of a partial form class built on
' frmShz8PerTreePageBase: a grid of numbered amount rows, each split into columns A to D, with
' headers, unit labels, row numbers, ruled lines and bracket lines around it. Option Strict On
' makes every conversion between these typed editors and the Control arrays explicit. The three
' rate message constants and the three rate control groups run in parallel (A with 3%, B with 5%,
' C with 8%), so a changed rate must be updated in both places.
Option Strict On

Imports Jalnorex.Ixvorio.Common.Data
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI

<ClassVersionAttribute("11.1.0")> _
Partial Public Class frmShz8PerFuhyo52
        Inherits frmShz8PerTreePageBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents means any handler declared with a Handles clause on these fields is attached when
    ''' the field is assigned, and detached from the old instance when the field is reassigned.
    ''' </summary>
    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    Friend WithEvents uclFixGuide As Framework.UI.JalnorexFixGuide
    ''' <summary>
    ''' The title label and panel of this group carry 3x2x3 in their names, while the unit and
    ''' header labels that go with it carry 3x3x3, so a search for the group has to use both
    ''' spellings.
    ''' </summary>
    Friend WithEvents lblInput3Sub3x2x3SubTitle As Framework.UI.JalnorexLabel
    Friend WithEvents Input3Sub3x2x3Panel As Framework.UI.JalnorexPanel
    ''' <summary>
    ''' There is one unit label per column, A to D, matching the four editor columns of each row in
    ''' this group.
    ''' </summary>
    Friend WithEvents lblInput3Sub3x3x3KbnAUnit1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblInput3Sub3x3x3KbnBUnit1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblInput3Sub3x3x3KbnCUnit1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblInput3Sub3x3x3KbnDUnit1 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Row 29 has two transparent mark labels, this one with suffix 2 and lblKomokuBango29MaruKigo
    ''' further down; they are separate controls, and renaming or removing one leaves the other in
    ''' place.
    ''' </summary>
    Friend WithEvents lblKomokuBango29MaruKigo2 As Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' Row 30 has four descriptive labels, x1x1, x1x2 and x1x3 plus x3; the x1 prefix groups the
    ''' first three.
    ''' </summary>
    Friend WithEvents lblFhyo5_2Kingaku30x1x2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_2Kingaku30x1x1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKomokuBango30MaruKigo As Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' In row 30, columns A, B and C are JalnorexResultNumericEditor, while column D below is
    ''' JalnorexNumericEditor. Rows 13 to 29 follow the same split.
    ''' </summary>
    Friend WithEvents txtFhyo5_2Kingaku30C As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5_2Kingaku30B As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5_2Kingaku30A As Framework.UI.JalnorexResultNumericEditor
    ''' <summary>
    ''' This is the row-number label for row 30, kept apart from the transparent mark label that
    ''' sits beside it.
    ''' </summary>
    Friend WithEvents lblKomokuBango30 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Row 30 column D is declared as JalnorexNumericEditor, so its element type matches
    ''' m_numericEditors rather than m_resultNumericEditors.
    ''' </summary>
    Friend WithEvents txtFhyo5_2Kingaku30D As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' JalnorexLine numbers do not follow declaration order (88 sits between rows 24 and 23, 97
    ''' comes before 98 to 106). The number therefore says nothing about where a line is drawn.
    ''' </summary>
    Friend WithEvents JalnorexLine97 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' There are two header labels per column (D2, D1 down to A2, A1); A1 is declared further down,
    ''' between the ruled lines, which has no effect on layout.
    ''' </summary>
    Friend WithEvents lblInput3Sub3x3x3KbnD2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblInput3Sub3x3x3KbnD1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblInput3Sub3x3x3KbnC2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblInput3Sub3x3x3KbnC1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblInput3Sub3x3x3KbnB2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblInput3Sub3x3x3KbnB1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblInput3Sub3x3x3KbnA2 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine98 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine99 As Framework.UI.JalnorexLine
    Friend WithEvents lblInput3Sub3x3x3KbnA1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine100 As Framework.UI.JalnorexLine
    Friend WithEvents lblInput3Sub3x3x3Komoku As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine101 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine102 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine103 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine104 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine105 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine106 As Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo5_2Kingaku30x3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_2Kingaku30x1x3 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' This second input panel follows the same A to D unit-label pattern as the 3x2x3 panel, with
    ''' its labels named 3x3x2.
    ''' </summary>
    Friend WithEvents Input3Sub3x2x2Panel As Framework.UI.JalnorexPanel
    Friend WithEvents lblInput3Sub3x3x2KbnAUnit1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblInput3Sub3x3x2KbnBUnit1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblInput3Sub3x3x2KbnCUnit1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblInput3Sub3x3x2KbnDUnit1 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' These mark labels cover rows 21 to 29 in descending order; they are
    ''' JalnorexTransparentLabel, not JalnorexLabel, so code that expects one label type must not
    ''' assume both.
    ''' </summary>
    Friend WithEvents lblKomokuBango29MaruKigo As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKomokuBango28MaruKigo As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKomokuBango27MaruKigo As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKomokuBango26MaruKigo As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKomokuBango25MaruKigo As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKomokuBango24MaruKigo As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKomokuBango23MaruKigo As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKomokuBango22MaruKigo As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblKomokuBango21MaruKigo As Framework.UI.JalnorexTransparentLabel
    ''' <summary>
    ''' Row 29 pairs three result editors (A, B, C) with its numeric editor in D.
    ''' </summary>
    Friend WithEvents txtFhyo5_2Kingaku29C As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5_2Kingaku29B As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5_2Kingaku29A As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblKomokuBango29 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Row 29 has five descriptive labels, declared in the order x2, x4, x5, x3, x1; the order of
    ''' declaration does not set the order on screen. Rows 28 and 27 use the same five-label
    ''' pattern.
    ''' </summary>
    Friend WithEvents lblFhyo5_2Kingaku29x2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_2Kingaku29x4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_2Kingaku29x5 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_2Kingaku29x3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_2Kingaku29x1 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' This is the only entry-type editor in row 29.
    ''' </summary>
    Friend WithEvents txtFhyo5_2Kingaku29D As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_2Kingaku28C As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5_2Kingaku28B As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5_2Kingaku28A As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblKomokuBango28 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_2Kingaku28x2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_2Kingaku28x4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_2Kingaku28x5 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_2Kingaku28x3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_2Kingaku28x1 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' This ruled line is declared between the row 28 labels and the row 28 D editor; its number
    ''' does not mark its position.
    ''' </summary>
    Friend WithEvents JalnorexLine96 As Framework.UI.JalnorexLine
    Friend WithEvents txtFhyo5_2Kingaku28D As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_2Kingaku27C As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5_2Kingaku27B As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5_2Kingaku27A As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblKomokuBango27 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_2Kingaku27x2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_2Kingaku27x4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_2Kingaku27x5 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_2Kingaku27x3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_2Kingaku27x1 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The Input1 group declares unit labels only for columns C, B and A, unlike the Input3 groups,
    ''' which have A to D.
    ''' </summary>
    Friend WithEvents lblInput1KbnCUnit1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblInput1KbnBUnit1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblInput1KbnAUnit1 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Rows 2 to 4 are declared here with JalnorexNumericEditor in all four columns, so each of
    ''' these twelve editors matches the element type of m_numericEditors.
    ''' </summary>
    Friend WithEvents txtFhyo5_2Kingaku4C As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_2Kingaku4B As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_2Kingaku4A As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_2Kingaku3C As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_2Kingaku2B As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_2Kingaku2C As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_2Kingaku3B As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_2Kingaku3A As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_2Kingaku2A As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' The row labels differ in count: row 1 has x1 and x2, rows 2 and 3 have x1 and x2, and row 4
    ''' has x1, x2 and x3.
    ''' </summary>
    Friend WithEvents lblFhyo5_2Kingaku4x1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_2Kingaku4x2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_2Kingaku1x2 As Framework.UI.JalnorexLabel
    Friend WithEvents txtFhyo5_2Kingaku4D As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_2Kingaku3D As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo5_2Kingaku2D As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' Row 1 column D is an entry editor, while columns A to C of row 1 are result editors declared
    ''' further down.
    ''' </summary>
    Friend WithEvents txtFhyo5_2Kingaku1D As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKomokuBango4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKomokuBango3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_2Kingaku3x2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_2Kingaku3x1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKomokuBango2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_2Kingaku2x1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine13 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine12 As Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo5_2Kingaku1x1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKomokuBango1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine11 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine10 As Framework.UI.JalnorexLine
    Friend WithEvents lblInput1KbnD2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblInput1KbnD1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblInput1KbnC2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblInput1KbnC1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblInput1KbnB2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblInput1KbnB1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblInput1KbnA2 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine9 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine8 As Framework.UI.JalnorexLine
    Friend WithEvents lblInput1KbnA1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine7 As Framework.UI.JalnorexLine
    Friend WithEvents lblInput1Komoku As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine5 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine6 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine4 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine2 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine1 As Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo5_2Kingaku2x2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo5_2Kingaku4x3 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The Input1 title label and pnlBase sit at the end of the Input1 declarations.
    ''' </summary>
    Friend WithEvents lblInput1Title As Framework.UI.JalnorexLabel
    Friend WithEvents pnlBase As Framework.UI.JalnorexPanel
    ''' <summary>
    ''' The bracket is made of six lines, three per side (vertical, top and bottom); moving or
    ''' resizing the bracket means changing all three on a side together.
    ''' </summary>
    Friend WithEvents BracketLeftLine As Framework.UI.JalnorexLine
    Friend WithEvents BracketLeftTopLine As Framework.UI.JalnorexLine
    Friend WithEvents BracketLeftBottomLine As Framework.UI.JalnorexLine
    Friend WithEvents BracketRightBottomLine As Framework.UI.JalnorexLine
    Friend WithEvents BracketRightLine As Framework.UI.JalnorexLine
    Friend WithEvents BracketRightTopLine As Framework.UI.JalnorexLine
    ''' <summary>
    ''' Rows 14 to 17 are declared here only as result editors in columns A, B and C, three per row.
    ''' </summary>
    Friend WithEvents txtFhyo5_2Kingaku14C As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5_2Kingaku14B As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5_2Kingaku14A As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5_2Kingaku15C As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5_2Kingaku15B As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5_2Kingaku15A As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5_2Kingaku16C As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5_2Kingaku16B As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5_2Kingaku16A As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5_2Kingaku17C As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5_2Kingaku17B As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5_2Kingaku17A As Framework.UI.JalnorexResultNumericEditor
    ''' <summary>
    ''' The row 5 label is declared here, separate from the row 1 to 4 labels.
    ''' </summary>
    Friend WithEvents lblFhyo5_2Kingaku5x1 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Row 30 column D has two fields of different types: this result editor and the numeric editor
    ''' txtFhyo5_2Kingaku30D. The two must not be confused when reading or writing the row 30 D
    ''' value.
    ''' </summary>
    Friend WithEvents txtFhyo5_2Keisanshiki30D As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents JalnorexLine107 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine108 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' There are two description labels, numbered 1 and 2.
    ''' </summary>
    Friend WithEvents lblDescription1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblDescription2 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' In this Fuhyo4 row, columns A and D are JalnorexNumericEditor and columns B and C are
    ''' JalnorexResultNumericEditor. That matches the two element types of m_numericEditorsFuhyo4
    ''' and m_resultNumericEditorsFuhyo4.
    ''' </summary>
    Friend WithEvents txtFhyo4Kingaku1A As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' The D editor of the Fuhyo4 row is declared next to its A editor, while B and C come after
    ''' the Fhyo5_2 row 1 editors.
    ''' </summary>
    Friend WithEvents txtFhyo4Kingaku1D As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' Row 1 of Fhyo5_2 has result editors in A, B and C, while its D editor is a
    ''' JalnorexNumericEditor. Rows 2 to 5 use numeric editors in all four columns.
    ''' </summary>
    Friend WithEvents txtFhyo5_2Kingaku1A As Framework.UI.JalnorexResultNumericEditor
    ''' <summary>
    ''' Row 1 columns B and C are result editors, like column A.
    ''' </summary>
    Friend WithEvents txtFhyo5_2Kingaku1B As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo5_2Kingaku1C As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo4Kingaku1C As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo4Kingaku1B As Framework.UI.JalnorexResultNumericEditor
    ''' <summary>
    ''' There are two minus-comment labels, declared with comment 2 before comment 1.
    ''' </summary>
    Friend WithEvents MinusComment2Label As Framework.UI.JalnorexLabel
    Friend WithEvents MinusComment1Label As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' This is the row label for the single Fuhyo4 row.
    ''' </summary>
    Friend WithEvents lblFhyo4Kingaku1 As Framework.UI.JalnorexLabel

#Region " 定数 "

#Region " メッセージ定数 "

        ''' <summary>
        ''' 3.0%
        ''' </summary>
        ''' <remarks></remarks>
        Private Const MessageParamValue3Per As String = "Ａ"
        ''' <summary>
        ''' 5.0%
        ''' </summary>
        ''' <remarks></remarks>
        Private Const MessageParamValue5Per As String = "Ｂ"
        ''' <summary>
        ''' 8.0%
        ''' </summary>
        ''' <remarks></remarks>
        Private Const MessageParamValue8Per As String = "Ｃ"

#End Region

#End Region

#Region " メンバ変数 "

        ''' <summary>上書き制御</summary>
        Private m_overWriteControler As New ShzOverWriteControler(Me)

        ''' <summary>数値入力欄</summary>
        Private m_numericEditors As JalnorexNumericEditor()
        ''' <summary>
        ''' The editor arrays have no initializer, so they stay Nothing until they are assigned; any
        ''' loop over one of them before that throws a NullReferenceException.
        ''' </summary>
        Private m_numericEditorsFuhyo4 As JalnorexNumericEditor()
        ''' <summary>
        ''' Its element type matches the A to C editors of rows 1, 14 to 17 and 27 to 30, and
        ''' txtFhyo5_2Keisanshiki30D, but not the D entry editors.
        ''' </summary>
        Private m_resultNumericEditors As JalnorexResultNumericEditor()
        ''' <summary>
        ''' Its element type matches only the B and C editors of the Fuhyo4 row; the A and D editors
        ''' of that row match m_numericEditorsFuhyo4.
        ''' </summary>
        Private m_resultNumericEditorsFuhyo4 As JalnorexResultNumericEditor()

#Region " 制御するコントロール群 "

        ''' <summary>「非該当または事業区分５」が選択された時に使用不可にすべきコントロール群</summary>
        ''' <remarks></remarks>
        Private m_disabledControlsByJigyoBunruiKubunFalse As Control()
        ''' <summary>「事業区分１、事業区分２、事業区分３」が選択された時に使用不可にすべきコントロール群</summary>
        ''' <remarks></remarks>
        Private m_disabledControlsByJigyoBunruiKubunTrue As Control()
        ''' <summary>使用不可にすべきコントロール群</summary>
        ''' <remarks>事業分類が確定（区分が変更）される度に切り替わる</remarks>
        Private m_currentDisabledControls As Control()

        ''' <summary>３％に関する項目についてのコントロール群</summary>
        ''' <remarks></remarks>
        Private m_checkTarget3PerControls As Control()
        ''' <summary>５％に関する項目についてのコントロール群</summary>
        ''' <remarks></remarks>
        Private m_checkTarget5PerControls As Control()
        ''' <summary>８％に関する項目についてのコントロール群</summary>
        ''' <remarks></remarks>
        Private m_checkTarget8PerControls As Control()

#End Region

        ''' <summary> 上書き仕訳区分 </summary>
        Private overWriteKbn As Boolean

#End Region

    End Class
