' Declares the controls of a form page derived from frmShz8PerTreePageBase as designer-generated
' fields: labels, lines, one header panel and two kinds of numeric editor laid out as rows of
' amount cells. Every control field is declared WithEvents, so handlers bound with Handles clauses
' follow whatever instance is assigned to the field. The member variable region adds per-form
' state. The overwrite controller is built from Me during construction. The typed editor arrays
' and the list stay Nothing until assigned. The two Boolean flags start False.
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI.CustomControl
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmShzVR030Fuhyo13
    Inherits frmShz8PerTreePageBase

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The four rate labels form an A pair and a B pair, each with a 1 and a 2 variant, and
    ''' renaming any of them breaks every Handles clause or reference that uses the old name.
    ''' </summary>
    Friend WithEvents lblZeiritsuB2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblZeiritsuB1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblZeiritsuA2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblZeiritsuA1 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The JalnorexLine fields hold no values in these declarations, and their numeric suffixes are
    ''' out of sequence in this list, so locate one by name rather than by position.
    ''' </summary>
    Friend WithEvents JalnorexLine42 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine43 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine44 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine45 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine46 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine47 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' Rows 6 and 7 each have three plain numeric editors, suffixed A, B and C, unlike rows 2 and
    ''' 5, whose A and B editors are result editors.
    ''' </summary>
    Friend WithEvents txtFhyo1_3Kingaku7C As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo1_3Kingaku7B As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo1_3Kingaku7A As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo1_3Kingaku6C As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo1_3Kingaku6B As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo1_3Kingaku6A As Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' Each of rows 6 and 7 has a trio of labels suffixed No, x1 and x2, matching the pattern used
    ''' for rows 1_1 and 1_2 further down.
    ''' </summary>
    Friend WithEvents lblFhyo1_3Kingaku7No As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo1_3Kingaku7x2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo1_3Kingaku7x1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo1_3Kingaku6No As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo1_3Kingaku6x2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo1_3Kingaku6x1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine50 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine51 As Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo1_3Kingaku5_2x2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo1_3Kingaku5_2x3 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine49 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' pnlHeader is the only panel field declared for this form.
    ''' </summary>
    Friend WithEvents pnlHeader As Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine58 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' The type changes with the suffix here. 5_2B is a plain numeric editor, while 5B and 5A are
    ''' result editors. Each can therefore go only into arrays or lists of its own declared type,
    ''' such as the separate numeric and result editor arrays this form holds.
    ''' </summary>
    Friend WithEvents txtFhyo1_3Kingaku5_2B As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo1_3Kingaku5B As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo1_3Kingaku5A As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents JalnorexLine56 As Framework.UI.JalnorexLine
    Friend WithEvents lblFhyo1_3Kingaku1_2No As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo1_3Kingaku1_1No As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo1_3Kingaku1_2x2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo1_3Kingaku1_2x1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo1_3Kingaku1_1x2 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The transparent labels lblFhyo1_3Kingaku1Uchiwake, lblKojoZeigaku and
    ''' lblFhyo1_3Kingaku5Uchiwake are the only fields of that type declared here.
    ''' </summary>
    Friend WithEvents lblFhyo1_3Kingaku1Uchiwake As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLine54 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' In row 2, only the C editor is a plain numeric editor; the A and B editors beside it are
    ''' result editors.
    ''' </summary>
    Friend WithEvents txtFhyo1_3Kingaku2C As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo1_3Kingaku2B As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo1_3Kingaku2A As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents lblFhyo1_3Kingaku2 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine53 As Framework.UI.JalnorexLine
    Friend WithEvents txtFhyo1_3Kingaku1_2C As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine52 As Framework.UI.JalnorexLine
    Friend WithEvents lblKojoZeigaku As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblFhyo1_3Kingaku2No As Framework.UI.JalnorexLabel
    Friend WithEvents lblFhyo1_3Kingaku5Uchiwake As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLine59 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' Rows 5_1 and 5_2 use plain numeric editors, while row 5 itself uses result editors for A and
    ''' B.
    ''' </summary>
    Friend WithEvents txtFhyo1_3Kingaku5_1B As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtFhyo1_3Kingaku5_1A As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine33 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine32 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine36 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine34 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' 1_1A, 1_1B, 1_2B, 10C and 11C are result editors, and rows 10 and 11 have no A or B editors
    ''' declared here.
    ''' </summary>
    Friend WithEvents txtFhyo1_3Kingaku1_1B As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo1_3Kingaku1_1A As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo1_3Kingaku1_2B As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo1_3Kingaku11C As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtFhyo1_3Kingaku10C As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents JalnorexLine35 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine31 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine30 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine29 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine28 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine25 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine21 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine9 As Framework.UI.JalnorexLine

#Region "メンバー変数"
    '上書き制御クラス
    Private m_overWriteControler As New ShzOverWriteControler(Me)
    '金額項目編集エディタ
    Private m_numericEditors As JalnorexNumericEditor()
    '結果編集エディタ
    Private m_resultNumericEditors As JalnorexResultNumericEditor()
    '手入力が可能な結果項目編集エディタ
    Private m_syudoResultNumericEditors As List(Of JalnorexResultNumericEditor)
    '経過措置適用5_1地方消費税充当額が含まれる（True:含まれる）
    Private m_KeigenTokurei5_1Kbn As Boolean
    '経過措置適用5_2国税控除額が含まれる（True:含まれる）
    Private m_KeigenTokurei5_2Kbn As Boolean
#End Region

End Class
