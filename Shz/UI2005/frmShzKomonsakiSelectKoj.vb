' A modal dialog for picking a client (顧問先). On load it fetches the client list and two option
' lists through the gateway, binds the sheet to the "KomonsakiList" table and fills the tax office
' and filing type combo boxes. Each combo change calls SubSerch, which builds a row filter from
' both selections, joined with " and " by FuncStrAddMoji, and rebinds the sheet to the filtered
' view. Child view mode disables both combos. SubSerch does nothing until Load has set
' KomonsakiDataset.
Option Strict Off
Option Explicit On 
Imports Jalnorex.Ixvorio.Framework.UI.K35FuncWin
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' クラス名：frmShzKomonsakiSelectKoj
''' </summary>
''' <remarks>
''' 　顧問先選択Formクラス
''' </remarks>
<ClassVersionAttribute("1.0.1")> _
Public Class frmShzKomonsakiSelectKoj
    Inherits KomonsakiSelectBase

#Region "メンバー"
#End Region

#Region "プロパティ"
#End Region

#Region "コンストラクタ"
    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必須です。
        InitializeComponent()

        IsModalDialog = True
    End Sub
#End Region

#Region "メソッド"

    ''' <summary>
    ''' 　初期表示時の処理です。
    ''' </summary>
    ''' <param name="sender">Event Sender</param>
    ''' <param name="e">Event Param</param>
    ''' <remarks></remarks>
    Private Sub frmShzKomonsakiSelectKoj_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim dtsKmn As ShzKomonsakiSelectKojResultData


        '顧問先選択コンポーネント
        Dim KomonsakiSelectComp As New ShzKomonsakiSelectKojLogicGW

        '顧問先リストデータ取得
        dtsKmn = KomonsakiSelectComp.GetKomonsakiList(Me.UserContext)

        'シートの列をDataSetにマッピング
        Call SubObjKmnListColSet()

        ' This is set before the combo data sources are assigned, so SubSerch finds the dataset
        ' when it runs from a combo's SelectedIndexChanged.
        KomonsakiDataset = dtsKmn.PrtObjDataSet

        shtKomonsakiList.DataSource = KomonsakiDataset
        shtKomonsakiList.DataMember() = "KomonsakiList"                ' 顧問先一覧シートデータモデルの指定
        Me.cboZeimusho.DataSource = dtsKmn.PrtArySctList1

        Me.cboShinkokuShurui.DataSource = dtsKmn.PrtArySctList2

        '初期表示
        Me.cboZeimusho.SelectedIndex = 0
        ' When an index actually changes, SelectedIndexChanged fires and SubSerch applies the
        ' starting filter.
        Me.cboShinkokuShurui.SelectedIndex = 0

        'シートの初期化
        shtKomonsakiList.Controller.InitSheet()

    End Sub

    ''' <summary>
    ''' 　シートの列をDataSetにマッピング処理です
    ''' </summary>
    ''' <remarks>
    ''' 　シートの列をDataSet顧問先リストテーブルの列に紐付けます
    ''' </remarks>
    Sub SubObjKmnListColSet()

        ' Columns are bound by position 0 to 3. The names must match the table's columns, and
        ' SubSerch filters on two of them, YoshiShurui and TeishutsusakiZeimushoName.
        shtKomonsakiList.Columns(0).DataField = "KomonsakiID"
        shtKomonsakiList.Columns(1).DataField = "KomonsakiName"
        shtKomonsakiList.Columns(2).DataField = "YoshiShurui"
        shtKomonsakiList.Columns(3).DataField = "TeishutsusakiZeimushoName"

    End Sub

    ''' <summary>
    ''' 　検索Where句成形処理
    ''' </summary>
    ''' <param name="ArgStrAllMoji">Where句</param>
    ''' <param name="ArgStrAddMoji">追加検索文字列</param>
    ''' <param name="ArgStrAdhesionMoji">連結文字</param>
    ''' <returns>成形後の検索文字列(String)</returns>
    ''' <remarks>
    ''' 　成形後の検索文字列を返します
    '''<P>
    ''' 処理概要：<br/>
    '''　　　追加検索文字列の有無をチェックし、成形後の検索文字列を作成する
    ''' </P> 
    ''' </remarks>
    Function FuncStrAddMoji(ByVal ArgStrAllMoji As String, _
                            ByVal ArgStrAddMoji As String, _
                            ByVal ArgStrAdhesionMoji As String) As String

        ' Blank or whitespace-only pieces are dropped. For example, ("A='1'", "B='2'", " and ")
        ' gives "A='1' and B='2'", and ("", "B='2'", " and ") gives "B='2'".
        If Trim(ArgStrAddMoji) = "" Then
            '追加検索文字列が無なら、連結文字は付けない
            FuncStrAddMoji = ArgStrAllMoji
        ElseIf Trim(ArgStrAllMoji) = "" Then
            FuncStrAddMoji = ArgStrAddMoji
        Else
            FuncStrAddMoji = ArgStrAllMoji & ArgStrAdhesionMoji & ArgStrAddMoji
        End If

    End Function

    Private Sub frmShzKomonsakiSelectKoj_ChangeChild(ByVal IsChildMode As Boolean) Handles MyBase.ChangeKomonsakiViewMode
        ' In child mode the filters are locked, so the current filtered view stays as it is.
        Me.cboZeimusho.Enabled = (Not IsChildMode)
        Me.cboShinkokuShurui.Enabled = (Not IsChildMode)
    End Sub

#Region "画面コントロールイベントメソッド"

#Region "コンボボックス"
    Private Sub cboShinkokuShurui_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboShinkokuShurui.SelectedIndexChanged
        Call SubSerch()
    End Sub

    Private Sub cboZeimusho_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboZeimusho.SelectedIndexChanged
        Call SubSerch()
    End Sub

    Public Sub SubSerch()

        'データが読み込まれていない場合は処理を抜ける
        If KomonsakiDataset Is Nothing Then
            Exit Sub
        End If

        Dim StrSqlWhere As String = ""

        '税務署
        'すべてで絞込無し
        If cboZeimusho.Text = "すべて" Then
            StrSqlWhere = ""
        Else
            ' Single quotes are doubled for the DataView filter literal, so O'Brien becomes
            ' 'O''Brien'.
            StrSqlWhere = "TeishutsusakiZeimushoName = '" + Replace(cboZeimusho.Text, "'", "''") + "'"
        End If


        '申告種類
        'すべてで絞込無し
        If cboShinkokuShurui.Text = "すべて" Then
            ' With an empty added string, FuncStrAddMoji returns the tax office condition
            ' unchanged.
            StrSqlWhere = Me.FuncStrAddMoji(StrSqlWhere, "", " and ")
        Else
            StrSqlWhere = Me.FuncStrAddMoji(StrSqlWhere, "YoshiShurui = '" + Replace(cboShinkokuShurui.Text, "'", "''") + "'", " and ")
        End If

        'データビュー作成
        KomonsakiDataview = KomonsakiDataset.Tables("KomonsakiList").DefaultView
        ' DefaultView belongs to the table, so this filter replaces any earlier one on the same
        ' shared view.
        KomonsakiDataview.RowFilter = StrSqlWhere

        'RowFilterでは行が消えるだけなので，再描画する必要あり
        'sht顧問先リストだと列位置がおかしくなる
        Me.shtKomonsakiList.DataMember() = ""
        Me.shtKomonsakiList.DataSource = KomonsakiDataview


    End Sub

#End Region

#Region "シートクリック時処理(項目ヘルプ)"
    Private Sub shtKomonsakiList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtKomonsakiList.Click

        ' A click shows cell help only in item help mode. Otherwise the click does nothing here.
        If HelpController.Instance.IsItemHelp = True Then

            '項目ヘルプ
            shtKomonsakiList.Controller.ShowCellHelp("shtKomonsakiList")

        End If

    End Sub
#End Region


#End Region

#End Region


End Class
