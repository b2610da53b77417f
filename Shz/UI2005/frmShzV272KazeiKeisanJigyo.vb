Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<ClassVersion("11.1.1")>
Partial Public Class frmShzV272KazeiKeisanJigyo
    Inherits frmShz8PerTreePageBase

    'この呼び出しは Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declares the controls of the business-tax calculation page and the fields its other partial
    ''' relies on. Initialize fills the amount list and the name list from the numeric and text
    ''' editors placed directly on pnlMain. ShowData and SetData then move values between those
    ''' editors and the single data row, while the name editors' Enter and Leave handlers switch
    ''' equalized display. The line and label fields only draw the form's grid and captions and take
    ''' no part in that data flow.
    ''' </summary>
    Friend WithEvents txtJigyoKazeiName27 As Framework.UI.JalnorexTextEditor
    ''' <summary>
    ''' Each name editor is mapped by name in ShowData and SetData. If it sits directly on pnlMain,
    ''' it also gets the Enter and Leave handlers, which turn IsEqualizeText off while it is being
    ''' edited and back on afterwards.
    ''' </summary>
    Friend WithEvents txtJigyoKazeiName29 As Framework.UI.JalnorexTextEditor
    ''' <summary>
    ''' Line controls carry no data, and Initialize skips them because it collects controls by
    ''' editor type only.
    ''' </summary>
    Friend WithEvents JalnorexLine53 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine54 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine55 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine64 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine76 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine77 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' These amount editors are not mapped by name. They reach the data row only through
    ''' m_KingakuAllList, so they must stay direct children of pnlMain for
    ''' ShowDataToJalnorexNumericEditor and SetDataFromJalnorexNumericEditor to handle them.
    ''' </summary>
    Friend WithEvents txtJigyoKazei22B As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtJigyoKazei22A As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine80 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine81 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine98 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine99 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine136 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine137 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine138 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine139 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine140 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine141 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine142 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine143 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine145 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine146 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine147 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine148 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine149 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine150 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine153 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine154 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine158 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine159 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine160 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' ShowData and SetData handle only editors, so these labels are never read or written.
    ''' </summary>
    Friend WithEvents lblSasihikiKingakuEnd As Framework.UI.JalnorexLabel
    Friend WithEvents lblSasihikiKingakuEndNo As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexLine56 As Framework.UI.JalnorexLine
    ''' <summary>
    ''' Row 33 holds a single amount, A. No B or C editor is declared for it, nor a name editor.
    ''' </summary>
    Friend WithEvents txtJigyoKazei33A As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine152 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine151 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine157 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine155 As Framework.UI.JalnorexLine
    Friend WithEvents uclFixGuide As Framework.UI.JalnorexFixGuide

    '*****************************************************
    '* 変数宣言
    '*****************************************************
    ''' <summary> 金額入力項目の一覧 </summary>
    Private m_KingakuAllList As New List(Of JalnorexNumericEditor)

    ''' <summary> 科目入力項目の一覧 </summary>
    Private m_KamokuNameList As New List(Of JalnorexTextEditor)

    ''' <summary> 自動計算時の更新かの判断 </summary>
    Private m_IsFirstSet As Boolean

End Class
