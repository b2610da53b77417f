' A modal selection form for the client list. On load it fetches the list through a service
' gateway and binds the returned dataset's "KomonsakiList" table to a sheet. The same result
' supplies the item lists for two combo boxes. Changing either combo rebuilds a row filter on that
' table's default view and rebinds the sheet to the view. While the base form reports child view
' mode, both combos are disabled.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("1.0.0")> _
Partial Public Class frmShzKomonsakiSelect
    Inherits Jalnorex.Ixvorio.Framework.UI.KomonsakiSelectBase

    Public Sub New()

        MyBase.New()

        'この呼び出しは汎用 Windows フォーム クラス デザイナで必要です。
        InitializeComponent()

        'オーナーフォームはモーダルで起動します。
        Me.IsModalDialog = True

    End Sub


    Private Sub frmShzKomonsakiSelect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '顧問先リスト用のコンテキスト生成
        Dim Context As Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005.ShzKomonsakiSelectLogicGW
        Dim Information As Jalnorex.Ixvorio.Shz.Data2005.ShzKomonsakiSelectResultData

        Context = New Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005.ShzKomonsakiSelectLogicGW
        ' The gateway result holds the dataset and both combo item lists, so this call must come
        ' before any binding below.
        Information = Context.GetKomonsakiList(MyBase.UserContext)

        'シートの列の設定
        SubObjKmnListColSet()

        'データセットの取得
        KomonsakiDataset = Information.PrtObjDataSet

        'データソース設定
        shtKomonsakiList.DataSource = KomonsakiDataset
        shtKomonsakiList.DataMember = "KomonsakiList"

        cboZeimusho.DataSource = Information.PrtArySctList1
        cboShinkokuShurui.DataSource = Information.PrtArySctList2

        'コンボに初期値を設定
        cboZeimusho.SelectedIndex = 0
        cboShinkokuShurui.SelectedIndex = 0


        shtKomonsakiList.Controller.InitSheet()

    End Sub

    '=======================================================================================
    '処理名 ： 顧問先リスト用サブ関数名
    '機能   ： 顧問先リストの列用フィールドをセットする
    '引数   ： 
    '         戻り値  なし
    '備考   ： 
    '=======================================================================================
    Public Sub SubObjKmnListColSet()

        ' The sheet must already have at least four columns, indexed 0 to 3.
        shtKomonsakiList.Columns(0).DataField = "KomonsakiID"
        shtKomonsakiList.Columns(1).DataField = "KomonsakiName"
        shtKomonsakiList.Columns(2).DataField = "ShinkokuShurui"
        shtKomonsakiList.Columns(3).DataField = "TeishutsusakiZeimushoName"


    End Sub

    '=======================================================================================
    '処理名 ： 文字列追加関数
    '機能   ： 既存の文字列の後ろに追加する文字列を結合する（間に接着用文字列を入れる）
    '引数   ： ArgStrAllMoji     - 既存の文字列 
    '          ArgStrAddMoji     - 追加する文字列 
    '          ArgStrAdhesionMoji- 接着用文字列 
    '         戻り値  結合後の文字列
    '備考   ： 
    '=======================================================================================
    Public Function FuncStrAddMoji(ByVal ArgStrAllMoji As String, _
                                   ByVal ArgStrAddMoji As String, _
                                   ByVal ArgStrAdhesionMoji As String) As String

        ' Whitespace-only strings count as empty. For example, ("TeishutsusakiZeimushoName = 'X'",
        ' "ShinkokuShurui = 'Y'", " and ") joins both with " and ". An empty first string returns
        ' just the second string. An empty second string returns the first unchanged.
        If Trim(ArgStrAddMoji) = "" Then
            FuncStrAddMoji = ArgStrAllMoji
        Else
            If Trim(ArgStrAllMoji) = "" Then
                FuncStrAddMoji = ArgStrAddMoji

            Else
                FuncStrAddMoji = ArgStrAllMoji + ArgStrAdhesionMoji + ArgStrAddMoji
            End If
        End If
    End Function

    Private Sub frmShzKomonsakiSelect_ChangeChild(ByVal IsChildMode As Boolean) Handles MyBase.ChangeKomonsakiViewMode
        cboZeimusho.Enabled = Not IsChildMode
        cboShinkokuShurui.Enabled = Not IsChildMode
    End Sub

    Private Sub cboShinkokuShurui_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboShinkokuShurui.SelectedIndexChanged
        SubSerch()
    End Sub
    Private Sub cboZeimusho_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboZeimusho.SelectedIndexChanged
        SubSerch()
    End Sub
    '<summary>検索サブ関数
    '<remarks>検索条件のコンボを元に顧問先一覧のフィルター文字列を作成する。
    '         条件「すべて」の場合、フィルター文字列にそのコンポ項目の条件は無しになる。
    '</remarks>
    Public Sub SubSerch()

        ' The combos can raise change events before Load has assigned the dataset, so filtering is
        ' skipped until then.
        If Not KomonsakiDataset Is Nothing Then
            Dim StrRowFilter As String
            If cboZeimusho.Text = "すべて" Then
                StrRowFilter = ""
            Else
                ' Single quotes are doubled so that a name containing an apostrophe still forms a
                ' valid RowFilter literal.
                StrRowFilter = "TeishutsusakiZeimushoName = '" & Replace(cboZeimusho.Text, "'", "''") & "'"
            End If

            If cboShinkokuShurui.Text = "すべて" Then
                ' An empty addition leaves the filter as it is. When both combos show "すべて", the
                ' filter stays empty and every row is shown.
                StrRowFilter = FuncStrAddMoji(StrRowFilter, "", " and ")
            Else
                StrRowFilter = FuncStrAddMoji(StrRowFilter, _
                                              "ShinkokuShurui = '" & Replace(cboShinkokuShurui.Text, "'", "''") & "'", _
                                              " and ")
            End If

            ' A table's DefaultView is a single shared view, so the filter stays on it until the
            ' next search replaces it.
            KomonsakiDataview = KomonsakiDataset.Tables("KomonsakiList").DefaultView
            KomonsakiDataview.RowFilter = StrRowFilter

            ' DataMember is cleared because the view is bound directly and has no "KomonsakiList"
            ' member.
            shtKomonsakiList.DataMember = ""
            shtKomonsakiList.DataSource = KomonsakiDataview
        End If

    End Sub

    Private Sub shtKomonsakiList_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtKomonsakiList.Click
        ' A click shows cell help only while item help mode is on.
        If Jalnorex.Ixvorio.Framework.UI.HelpController.Instance.IsItemHelp Then
            shtKomonsakiList.Controller.ShowCellHelp("shtKomonsakiList")
        End If
    End Sub
End Class
