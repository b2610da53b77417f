Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute  '#910 追加
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Business2005.Data
Imports Jalnorex.Ixvorio.Shz.Business2005.Data.VR.VR060_KazeiJigyo

'課税事業者の計算明細書B
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmShzVR060KazeiJigyo
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These designer fields are Friend and WithEvents, so other code in the same assembly can
    ''' reach each control, and any method with a matching Handles clause is rebound automatically
    ''' whenever one of these fields is reassigned.
    ''' </summary>
    Friend WithEvents lblInput2Gx1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' None of the line fields is read by Initialize, ShowData or SetData, so adding or removing
    ''' one changes no data handling; only numeric and text editors on the two input panels are
    ''' collected.
    ''' </summary>
    Friend WithEvents JalnorexLine104 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblInput1Gx1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine105 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine106 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine108 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents lblYenG As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine18 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine35 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine27 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    ''' <summary>
    ''' The G editors are grouped here. Every row with a G editor also has C and F editors. Row
    ''' 1 is the only row with C and F but no G.
    ''' </summary>
    Friend WithEvents txtJigyoKazei31G As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' Rows 25 to 30 are also the rows whose names come from txtJigyoKazeiName25 to
    ''' txtJigyoKazeiName30. SetData writes those names straight to NJigyoKazeiName25 to
    ''' NJigyoKazeiName30, while these amounts reach the data row only through m_KingakuAllList,
    ''' that is, only if the editor sits directly on pnlInput1 or pnlInput2.
    ''' </summary>
    Friend WithEvents txtJigyoKazei30G As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei29G As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei28G As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei27G As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei26G As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei25G As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' The order of these declarations has no effect on loading or saving, because m_KingakuAllList
    ''' takes its order from the Controls collections of pnlInput1 and then pnlInput2.
    ''' </summary>
    Friend WithEvents txtJigyoKazei14G As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei13G As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei12G As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei11G As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei10G As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei9G As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei8G As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei3G As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine28 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents txtJigyoKazei17G As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei16G As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine29 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine30 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    ''' <summary>
    ''' A numeric editor that sits directly on neither input panel is left out of m_KingakuAllList,
    ''' so ShowDataToJalnorexNumericEditor and SetDataFromJalnorexNumericEditor never see it and its
    ''' value is neither shown from nor saved to the row.
    ''' </summary>
    Friend WithEvents txtJigyoKazei21G As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei20G As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei19G As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine31 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine32 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine33 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    ''' <summary>
    ''' Row 34's G editor is declared here with row 32's, apart from the rest of row 34.
    ''' </summary>
    Friend WithEvents txtJigyoKazei34G As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' Whether the amounts for rows 32 and 34 are saved depends only on the panel each editor sits
    ''' on, not on where its field is declared.
    ''' </summary>
    Friend WithEvents txtJigyoKazei32G As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    ''' <summary>
    ''' PageAfterSelect sets AutoScrollPosition to (0, 0) only after MyBase.PageAfterSelect has run,
    ''' so each selection of the page starts scrolled to the top, whatever the base step changed.
    ''' </summary>
    Friend WithEvents pnlMain As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine36 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine34 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine37 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine38 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine39 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine59 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine72 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine71 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine87 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine88 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine89 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine99 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine109 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine110 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine111 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    ''' <summary>
    ''' Both lists declared next are created with the form instance, which is what lets Initialize
    ''' call AddRange on m_KingakuAllList without creating it first.
    ''' </summary>
    Friend WithEvents JalnorexLine112 As Jalnorex.Ixvorio.Framework.UI.JalnorexLine

#Region "画面上で使用する変数"

    ''' <summary>当画面の配列の金額EssamNumericEditorのリスト</summary>
    Private m_KingakuAllList As New List(Of JalnorexNumericEditor)
    ''' <summary>当画面の配列の科目名EssamTextEditorのリスト</summary>
    Private m_KamokuNameList As New List(Of JalnorexTextEditor)

#End Region

End Class
