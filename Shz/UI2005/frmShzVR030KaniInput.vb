' Drives the consumption tax input screen for the simplified method. It follows the same lock,
' load, F9 preview and close-and-save flow as the general-method screen, but it loads through
' CalcKaniAll and chooses pages and forms by FormKbn as well as by the flags in row 0 of
' T_ShzBase. Before the calculation runs, SetKaniKeigenTokurei adjusts the loaded data set, and
' when FormKbn is "0", UpdateDataForCallFromZai also sets several amount flags. No
' refund-statement pages are built here.
Imports Infragistics.Win.UltraWinTree
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports Jalnorex.Ixvorio.Shz.Data2005

Public Class frmShzVR030KaniInput

#Region " Private変数/定数 "

    ''' <summary>
    ''' Set when loading failed, so closing skips validation and saving.
    ''' </summary>
    Private Property IsFormOpenException As Boolean = False
    ''' <summary>
    ''' Becomes True only once the lock is held, and it gates the release in the close handler.
    ''' </summary>
    Private Property HasExclusion As Boolean = False

#End Region

#Region " コンストラクタ・イベント処理 "

    Private Sub MyLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            '排他ロック
            RegistExclusion()
            ' On a lock error HasExclusion stays False, so the close that follows neither saves
            ' nor releases.
            If Me.IsRegistExclusionError = True Then
                '排他エラーの場合はロード時の処理を行わない
                Me.CloseMe()
                Exit Sub
            End If
            ' Set before any data is read, so a later load failure still releases the lock when
            ' the form closes.
            HasExclusion = True

            '各種情報を取得
            Me.GetDBPageData() '画面情報
            Me.SetTreeNode() 'Tree構築＆選択したノードのパージング
            Me.KijunkikanKazeiuriageTenki()

        Catch ex As Exception
            Me.IsFormOpenException = True
            UIUtil.ShowErrorMessage("画面をロードする時の処理でエラーが発生しました。", ex)
            Me.CloseMe()
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Handles the Closing event, whose CancelEventArgs lets validation or a save error keep the
    ''' form open.
    ''' </summary>
    Private Sub MyFormClosing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            If Me.IsFormOpenException = True Then
                Exit Sub
            End If
            If Me.IsRegistExclusionError = True Then
                Exit Sub
            End If

            'ページ情報チェック
            If Not Me.IsValidPageData(False) Then
                ' The form stays open and nothing is saved until the page data passes validation.
                e.Cancel = True
                Exit Sub
            End If

            '画面情報をデータセットへ設定してDB更新
            SaveDBPageData()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", ex)
            e.Cancel = True
        Finally
            ' The lock is kept while a cancelled close leaves the form open. A save exception
            ' cancels the close too.
            If e.Cancel = False AndAlso HasExclusion Then
                Me.ReleaseExclusion()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' ファンクションキー押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MyF9KeyDown() Handles MyBase.F9KeyDown
        Try
            'ページ情報チェック
            If Not Me.IsValidPageData(True) Then Exit Sub
            ' Recalculation comes before the redraw and the preview, so both show current results.
            ' A current page that is not a frmShzTreePageBase makes the cast throw, and the catch
            ' reports it.
            Me.ExecAutoCalcAll()

            '表示更新
            CType(MyBase.CurrentPage, frmShzTreePageBase).ShowData()

            'プレビュー
            PreviewReport()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

#End Region

#Region " privateメソッド "

    Private Sub GetDBPageData()
        ' Both adjustments run before CalcKaniAll, so the calculation sees the special-case
        ' settings and the flags set for FormKbn "0".
        m_CommonDS = New ShzVR030KaniInputBusinessLogicGW().GetData(UserContext)

        '軽減売上割合等の設定・取得
        SetKaniKeigenTokurei()
        '基準期間がない課税期間の特例（Zai）からの起動によるデータセット作成
        UpdateDataForCallFromZai()

        'データセットへ設定（計算処理実行後）
        m_CommonDS.SetDataFromDS(New ShzKaniInputBusinessLogicGW().CalcKaniAll(UserContext, m_CommonDS.GetAllDataSet()))
    End Sub

    Private Sub SaveDBPageData()
        ' Recalculating first keeps the saved amounts consistent with the inputs.
        ExecAutoCalcAll()

        'DB更新
        Dim dsEdit As New ShzVR030KaniInputBusinessLogicGW()
        dsEdit.SetData(MyBase.UserContext, m_CommonDS)
    End Sub

    ''' <summary>
    ''' 基準期間がない課税期間の特例（Zai）からの起動によるデータセット作成
    ''' </summary>
    Private Sub UpdateDataForCallFromZai()
        ' Only FormKbn "0" changes anything. The four flags on tables 4-1 and 4-3 are set only
        ' when KeigenTokurei5_1Kbn is off, while the 4-2 flag and KaniKingaku15Kbn are set
        ' whenever FormKbn is "0". Every write goes to row 0 of its table.
        If FormKbn.Equals("0") Then '区分が税務の場合
            If Not m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn Then '軽減売上割合を使用しない場合
                m_CommonDS.Shz10PerFhyo4_1Kani.T_Shz10PerFhyo4_1Kani(0).Fhyo4_1Kingaku1_1DKbn = True
                m_CommonDS.Shz10PerFhyo4_1Kani.T_Shz10PerFhyo4_1Kani(0).Fhyo4_1Kingaku1_1EKbn = True

                m_CommonDS.ShzVR030Fhyo4_3Kani.T_ShzVR030Fhyo4_3Kani(0).Fhyo4_3Kingaku1_1AKbn = True
                m_CommonDS.ShzVR030Fhyo4_3Kani.T_ShzVR030Fhyo4_3Kani(0).Fhyo4_3Kingaku1_1BKbn = True
            End If
            m_CommonDS.Shz10PerFhyo4_2Kani.T_Shz10PerFhyo4_2Kani(0).Fhyo4_2Kingaku1_1CKbn = True

            m_CommonDS.Shz10PerShinkokushoKani.T_Shz10PerShinkokushoKani(0).KaniKingaku15Kbn = True
        End If
    End Sub

    Private Sub SetTreeNode()
        Dim df As New Dictionary(Of String, String)
        ' The five calculation sheets become pages only when FormKbn is "1". With any other value,
        ' the tree starts at the special-case table or the attached tables.
        If FormKbn.Equals("1") Then '区分が区分の場合
            '参照カレンダは税務からの呼び出しでは要素として追加しない
            df.Add("frmShz10PerKazeiJigyo", "[事業]課税取引金額計算表")
            df.Add("frmShz10PerKazeiNogyo", "[農業]課税取引金額計算表")
            df.Add("frmShz10PerKazeiFudosan", "[不動産]課税取引金額計算表")
            df.Add("frmShz10PerKazeiUriage", "課税売上高計算表")
            df.Add("frmShz10PerKazeiShiire", "課税仕入高計算表")
        End If
        '付表
        '別表
        If m_CommonDS.ShzBaseData.T_ShzBase.Item(0).KeigenTokurei5_1Kbn = True Then
            df.Add("frmShz10PerT05x01x", "課税資産の譲渡等の対価の額の計算表(軽減売上割合を使用する課税期間用)")
        End If
        ' A FuhyoYoshikiKbn other than "0" or "1" adds no attached-table pages.
        If m_CommonDS.ShzBaseData.T_ShzBase.Item(0).FuhyoYoshikiKbn.Equals("0") Then
            df.Add("frmShzVR030Fuhyo53", "付表５－３")
            df.Add("frmShzVR030Fuhyo43", "付表４－３")
        ElseIf m_CommonDS.ShzBaseData.T_ShzBase.Item(0).FuhyoYoshikiKbn.Equals("1") Then '付表様式区分
            df.Add("frmShz10PerFuhyo52", "付表５－２")
            df.Add("frmShz10PerFuhyo51", "付表５－１")
            df.Add("frmShz10PerFuhyo42", "付表４－２")
            df.Add("frmShz10PerFuhyo41", "付表４－１")
        End If
        '集計・別表
        df.Add("frmShz10PerShinkokushoKani", "消費税申告書（簡易課税用）")
        df.Add("frmShz10PerKazeihyojun", "課税標準額等の内訳書")
        ' Each key becomes a checked root checkbox node, and the key doubles as the page form
        ' name. A repeated key would make Dictionary.Add throw earlier.
        For Each frm As String In df.Keys
            MyBase.NodeAdd(frm, df.Item(frm), frm, Nothing, Nothing, NodeStyle.CheckBox, CheckState.Checked, Nothing, False)
        Next

        'ページインスタンスの作成
        MyBase.CreateInstance()
        MyBase.treBase.ExpandAll()

        'すべて選択しとく
        Dim list As List(Of String) = df.Keys.ToList
        ' Every page key is passed, so all pages start checked. For example, FormKbn "1",
        ' FuhyoYoshikiKbn "1" and KeigenTokurei5_1Kbn on give 5 + 1 + 4 + 2 = 12 pages.
        ShzUICommon.CheckTreeNode(MyBase.treBase, list)
    End Sub

    ''' <summary>
    ''' 課税売上高の値を規準期間課税売上高欄にセット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub KijunkikanKazeiuriageTenki()
        Dim tShzKijunkaz As Shz10PerShinkokushoKaniData.T_Shz10PerShinkokushoKaniRow = m_CommonDS.Shz10PerShinkokushoKani.T_Shz10PerShinkokushoKani.Item(0)
        ' Only an empty field is filled. Unlike the general-method screen, the GetKazeiUriage
        ' value is stored as returned, with no division or rounding.
        If tShzKijunkaz.IsKaniKingaku16Null = True Then
            tShzKijunkaz.NKaniKingaku16 = GetKazeiUriage()
        End If
    End Sub

    ''' <summary>
    ''' ページ情報チェック
    ''' </summary>
    ''' <param name="isPreview">プレビュー時判定（プレビュー時以外はチェックしない）</param>
    ''' <returns>正常な場合、True</returns>
    ''' <remarks></remarks>
    Private Function IsValidPageData(ByVal isPreview As Boolean) As Boolean

        '明細部のユーザーコントロールチェック(DataGridの入力規則チェック用）
        If MyBase.Validate() = False Then Return False

        'カレントのタブページチェック
        Dim crntPage As Object = MyBase.CurrentPage
        ' A page that is not a frmShzTreePageBase skips this check, while one whose PageClose
        ' returns True stops the close or the preview.
        If TypeOf crntPage Is frmShzTreePageBase Then
            If CType(crntPage, frmShzTreePageBase).PageClose = True Then
                Return False
            End If
        End If

        '【VR030】簡易課税時の前提条件チェック（エラーリスト作成）
        If Me.IsVR030KaniCloseCheck(isPreview) = True Then 'エラーがある場合、
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' プレビューを行います。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub PreviewReport()
        Dim allDataSet As System.Data.DataSet = m_CommonDS.GetAllDataSet()

        ' レポート作成に必要なデータをデータクラスに設定
        Dim data As New ShzReportDataHolderData

        '提出・作成年月日
        data.TeishutsuDate = String.Empty
        data.TeishutsuEra = String.Empty
        data.TeishutsuYear = String.Empty
        data.TeishutsuMonth = String.Empty
        data.TeishutsuDay = String.Empty

        '申告者区分により出力するマイナンバーを切り替える
        data.MyNumber = ShzUICommon.GetOutputMyNumber(UserContext, "2", allDataSet.Tables("M_CmmKomonsakiInfo"), ShzUICommon.CheckOutputHojinNumber(allDataSet))
        data.PrintKbn = False


        ' レポートに出力する対象様式を設定(消費税関連)
        Dim formList As New List(Of String)

        formList.Add("Shz10PerShinkokushoKaniOutputEdit")
        formList.Add("Shz10PerKazeihyojunOutputEdit")

        ' FuhyoYoshikiKbn "0" queues three attached-table forms and "1" queues six, so the preview
        ' holds more forms than the tree has attached-table pages.
        If m_CommonDS.ShzBaseData.T_ShzBase.Item(0).FuhyoYoshikiKbn.Equals("0") Then '付表様式区分
            formList.Add("ShzVR030Fuhyo43KaniOutputEdit")
            formList.Add("ShzVR030Fuhyo531KaniOutputEdit")
            formList.Add("ShzVR030Fuhyo532KaniOutputEdit")

        ElseIf m_CommonDS.ShzBaseData.T_ShzBase.Item(0).FuhyoYoshikiKbn.Equals("1") Then '付表様式区分
            formList.Add("Shz10PerFuhyo41KaniOutputEdit")
            formList.Add("Shz10PerFuhyo42KaniOutputEdit")
            formList.Add("Shz10PerFuhyo511KaniOutputEdit")
            formList.Add("Shz10PerFuhyo512KaniOutputEdit")
            formList.Add("Shz10PerFuhyo521KaniOutputEdit")
            formList.Add("Shz10PerFuhyo522KaniOutputEdit")
        End If

        ' As in the tree, the five calculation sheets are previewed only when FormKbn is "1".
        If FormKbn.Equals("1") Then '区分が区分の場合
            '参照カレンダ対象（事業、農業、不動産、売上、仕入）
            formList.Add("Shz10PerKazeiJigyoOutputEdit")
            formList.Add("Shz10PerKazeiNogyoOutputEdit")
            formList.Add("Shz10PerKazeiFudosanOutputEdit")
            formList.Add("Shz10PerKazeiUriageOutputEdit")
            formList.Add("Shz10PerKazeiShiireOutputEdit")
        End If
        If m_CommonDS.ShzBaseData.T_ShzBase.Item(0).KeigenTokurei5_1Kbn = True Then
            formList.Add("Shz10PerT05x01xOutputEdit")  '参照カレンダ：軽減税率の適用を受ける旨の記載がある場合の課税資産の譲渡等の対価の額の計算表(軽減売上割合を使用する課税期間用)
        End If

        ' イメージコレクションにレポートイメージを一括追加
        Dim collection As New OutputInfoCollection

        For Each form As String In formList
            ' All forms are built from the same data set and holder, so the blank dates and the
            ' selected number appear on each one.
            collection.add(MyBase.UserContext, form, 1, ReportSyurui.Preview, allDataSet, data)
        Next

        '一括出力
        Dim controller As New ReportController(Me)
        controller.ReportStart(MyBase.UserContext, OutputSyurui.SInputReport, PrintSyurui.NoSelect, False, collection, False, False)

        ' 開放
        controller = Nothing
        collection = Nothing
        data = Nothing
        allDataSet = Nothing
    End Sub
#End Region

End Class
