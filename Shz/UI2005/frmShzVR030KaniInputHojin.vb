' Lets the user edit simplified-tax return pages arranged as a checkbox tree, then save them or
' preview them as PDF reports. On load the form takes an exclusive lock, fetches the shared
' dataset m_CommonDS through a gateway, and runs the full recalculation. It then builds the tree
' from base-data flags and fills a default sales amount. Closing validates, recalculates, saves
' and releases the lock. F9 validates, recalculates, refreshes the visible page and previews the
' same dataset. IsFormOpenException and HasExclusion carry load outcomes into the closing handler.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports Jalnorex.Ixvorio.Shz.Data2005

''' <summary>
''' クラス名:頁の情報入力(簡易課税)
''' </summary>
''' <remarks></remarks>
''' <history>
''' ----------------------------------------------------------------------
''' 機能ID R04VRKH
''' 更新履歴:
''' 2020/07/14 Ⅰ.改善案件 No.4,5,11
'''  　　　　　　Ⅱ.改正民法対応
''' </history>
Public Class frmShzVR030KaniInputHojin
    Inherits frmShzTreeInputBase

    '処理異常で画面が正常に開けなかったらTrue
    'Closingイベントでは IsRegistExclusionError はFalseになってしまう為
    Private Property IsFormOpenException As Boolean = False
    ''' <summary>
    ''' Becomes True only after the lock was registered without error, so the closing handler
    ''' releases only a lock this form actually holds.
    ''' </summary>
    Private Property HasExclusion As Boolean = False

#Region "イベント"
    ''' <summary>
    ''' フォームロード時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MyLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The lock is taken before any data is read. If registration fails, nothing is loaded or
        ' built.
        Try
            '排他処理実行
            RegistExclusion()
            '排他処理エラーありの場合、終了
            If IsRegistExclusionError Then
                ' This is set before CloseMe so that MyClosing skips validation and saving for a
                ' form that never loaded.
                IsFormOpenException = True
                CloseMe()
                Return
            End If
            ' This is reached only on successful registration. A later exception in this Try still
            ' leaves it True, so the lock is still released on close.
            HasExclusion = True

            'データを取得する
            GetDBPageData()

            'ツリー作成
            SetTreeNode()

            '課税売上割合に準ずる割合の適用、課税売上割合・控除額に関する経過措置の適用があった場合の
            '課税売上高[税込]
            KijunkikanKazeiuriageTenki()

        Catch ex As Exception
            ' Any load failure marks the form as not opened. MyClosing then returns without
            ' saving, yet its Finally still releases a lock taken earlier.
            IsFormOpenException = True
            UIUtil.ShowErrorMessage("画面をロードする時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            CloseMe()
        End Try

    End Sub

    ''' <summary>
    ''' フォームを閉じる時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MyClosing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Both early Returns below still run the Finally block, so the lock release depends only
        ' on e.Cancel and HasExclusion.
        Try
            'エラー時には処理しない
            If IsFormOpenException Then
                Return
            End If
            If IsRegistExclusionError Then
                Return
            End If

            ' Passes False to select the non-preview variant of the consistency check. A failure
            ' cancels the close so the user can correct the input.
            If Not IsValidPageData(False) Then
                e.Cancel = True
                Return
            End If

            'データを登録する
            SaveDBPageData()

        Catch ex As Exception
            ' An error while saving cancels the close, so the form stays open and keeps the lock.
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            e.Cancel = True
        Finally
            ' A cancelled close, from failed validation or a save error, keeps the lock because
            ' the form stays open.
            If Not e.Cancel AndAlso HasExclusion Then '画面を閉じる場合で排他があった場合
                ReleaseExclusion()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' F9キー押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MyF9KeyDown() Handles Me.F9KeyDown
        ' Recalculation runs before ShowData, so the visible page and the preview both reflect
        ' freshly computed values.
        Try
            ' Invalid input stops here before any recalculation or report work.
            If Not IsValidPageData(True) Then
                Return
            End If

            '計算
            ExecAutoCalcAll()

            '表示中の頁のデータを表示
            DirectCast(CurrentPage, frmShzTreePageBase).ShowData()

            'レポート起動処理
            PreviewReport()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "プライベート処理"
    ''' <summary>
    ''' ツリー作成
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetTreeNode()

        '帳票集計表
        Dim nodeList As New Dictionary(Of String, String)

        '軽減税率の場合
        If m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn Then

            '(１－３)税率の異なるごとに区分した金額（5_1）
            nodeList.Add("frmShz10PerT05x01x", "課税資産の譲渡等の対価の額の計算表(軽減売上割合を使用する課税期間用)")
        End If

        '付表様式区分(0:新様式,1:旧様式)
        If m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("0") Then

            '付表５－３
            nodeList.Add("frmShzVR030Fuhyo53", "付表５－３")

            '付表４－３
            nodeList.Add("frmShzVR030Fuhyo43", "付表４－３")

        ElseIf m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("1") Then

            '付表５－２  
            nodeList.Add("frmShz10PerFuhyo52", "付表５－２")

            '付表５－１  
            nodeList.Add("frmShz10PerFuhyo51", "付表５－１")

            '付表４－２
            nodeList.Add("frmShz10PerFuhyo42", "付表４－２")

            '付表４－１
            nodeList.Add("frmShz10PerFuhyo41", "付表４－１")
        End If

        '消費税申告書（簡易課税用）
        nodeList.Add("frmShz10PerShinkokushoKani", "消費税申告書（簡易課税用）")

        '課税標準額等の内訳書
        nodeList.Add("frmShz10PerKazeihyojun", "課税標準額等の内訳書")

        '中項目
        For Each id As String In nodeList.Keys
            ' Each node uses the form name both as its key and as the third argument. Every node
            ' is a checkbox created in the checked state.
            NodeAdd(id, nodeList(id), id, Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.CheckBox, CheckState.Checked, Nothing, False)
        Next

        'ツリーのインスタンス生成
        CreateInstance()

        'ツリーを全て展開状態にする
        treBase.ExpandAll()

        '全ての帳票をチェック状態にする
        Dim sysName As List(Of String) = nodeList.Keys.ToList
        ' Runs after CreateInstance and ExpandAll, and checks every node whose key was added
        ' above.
        ShzUICommon.CheckTreeNode(treBase, sysName)

    End Sub

    ''' <summary>
    ''' データ取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetDBPageData()
        '共通情報取得
        m_CommonDS = New ShzVR030KaniInputHojinBusinessLogicGW().GetData(MyBase.UserContext)

        '軽減税率の場合
        Call SetKaniKeigenTokurei()

        '申告書情報の自動計算処理を実行
        m_CommonDS.SetDataFromDS(New ShzKaniInputBusinessLogicGW().CalcKaniAll(MyBase.UserContext, m_CommonDS.GetAllDataSet()))

    End Sub

    ''' <summary>
    ''' データ登録処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SaveDBPageData()

        '自動計算処理を実行
        ExecAutoCalcAll()

        'データ登録
        Dim bizLogicGW As New ShzVR030KaniInputHojinBusinessLogicGW()
        ' The dataset is recalculated immediately before this call, so stored totals match the
        ' entered inputs.
        bizLogicGW.SetData(MyBase.UserContext, m_CommonDS)

    End Sub

    ''' <summary>
    ''' 課税売上割合に準ずる割合の適用、課税売上割合・控除額に関する経過措置の適用があった場合の
    ''' 課税売上高[税込]
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub KijunkikanKazeiuriageTenki()

        ' Assumes the return table holds at least one row and works only on the first.
        Dim row As Shz10PerShinkokushoKaniData.T_Shz10PerShinkokushoKaniRow = m_CommonDS.Shz10PerShinkokushoKani.T_Shz10PerShinkokushoKani(0)

        ' The default is written only when the field is null, so a value loaded from the database
        ' is kept. It runs after GetDBPageData and so sees loaded data.
        If row.IsKaniKingaku16Null Then
            row.NKaniKingaku16 = GetKazeiUriage()
        End If

    End Sub
    ''' <summary>
    ''' 入力チェック
    ''' </summary>
    ''' <param name="isPreview">プレビュー処理だったらTrue それ以外はFalseを設定</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsValidPageData(ByVal isPreview As Boolean) As Boolean

        '入力項目チェック
        If Not Me.Validate() Then
            ' Form-level validation comes first; a failure skips the page and cross-item checks.
            Return False
        End If
        '項目間整合性チェック
        If TypeOf CurrentPage Is frmShzTreePageBase AndAlso DirectCast(CurrentPage, frmShzTreePageBase).PageClose Then
            ' The page check applies only when the current page is a tree page. A True result from
            ' PageClose blocks the action.
            Return False
        End If

        'クラス内整合性入力チェック
        If IsVR030KaniCloseCheck(isPreview) Then
            ' A True result means the check found a problem. The isPreview flag lets it differ
            ' between closing and previewing.
            Return False
        End If

        ' Reached only when all three checks pass.
        Return True

    End Function

    ''' <summary>
    ''' レポート出力
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub PreviewReport()

        '帳票出力用の共通データの取得
        Dim ds As DataSet = m_CommonDS.GetAllDataSet

        'レポートに引き渡すデータの用意
        Dim VoReportData As ShzReportDataHolderData = New ShzReportDataHolderData
        ' All submission date parts are passed blank to every report in this preview.
        VoReportData.TeishutsuDate = String.Empty
        VoReportData.TeishutsuEra = String.Empty
        VoReportData.TeishutsuYear = String.Empty
        VoReportData.TeishutsuMonth = String.Empty
        VoReportData.TeishutsuDay = String.Empty
        ' Built from the client info table in the same dataset handed to the reports, together
        ' with the result of the corporate-number output check.
        VoReportData.MyNumber = ShzUICommon.GetOutputMyNumber(UserContext, "0", ds.Tables("M_CmmKomonsakiInfo"), ShzUICommon.CheckOutputHojinNumber(ds))
        VoReportData.PrintKbn = False

        'レポート出力項目リスト作成
        Dim itemList As List(Of String) = New List(Of String)
        '消費税申告書（簡易課税用）
        itemList.Add("Shz10PerShinkokushoKaniOutputEdit")
        '課税標準額等の内訳書
        itemList.Add("Shz10PerKazeihyojunOutputEdit")
        '付表様式区分(0:新様式,1:旧様式)
        If m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("0") Then
            '付表４－３
            itemList.Add("ShzVR030Fuhyo43KaniOutputEdit")
            '付表５－３
            itemList.Add("ShzVR030Fuhyo531KaniOutputEdit")
            ' Under the form-style flag "0", form 5-3 contributes two outputs, giving three
            ' appendix outputs in all.
            itemList.Add("ShzVR030Fuhyo532KaniOutputEdit")


        ElseIf m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("1") Then
            '付表４－１
            itemList.Add("Shz10PerFuhyo41KaniOutputEdit")
            '付表４－２
            itemList.Add("Shz10PerFuhyo42KaniOutputEdit")
            '付表５－１
            itemList.Add("Shz10PerFuhyo511KaniOutputEdit")
            ' Under style "1", forms 5-1 and 5-2 each contribute two outputs, giving six appendix
            ' outputs.
            itemList.Add("Shz10PerFuhyo512KaniOutputEdit")
            '付表５－２
            itemList.Add("Shz10PerFuhyo521KaniOutputEdit")
            itemList.Add("Shz10PerFuhyo522KaniOutputEdit")

        End If

        '軽減税率の場合
        If m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn Then
            '(１－３)税率の異なるごとに区分した金額（5_1）
            itemList.Add("Shz10PerT05x01xOutputEdit")
        End If

        '出力情報コレクション
        Dim outputInfoColl As New OutputInfoCollection
        ' Every listed output receives the same dataset and report data, as a PDF covering all
        ' pages.
        For Each item As String In itemList
            outputInfoColl.add(UserContext, item, ReportSyurui.Pdf, ReportPage.All, ds, VoReportData)
        Next

        'レポートコントローラインスタンス生成
        Dim reportController As ReportController = New ReportController(Me)

        'レポートコントローラーの戻り値は特にビジネスで使用していないので戻り値は受け取らない
        reportController.ReportStart(UserContext, OutputSyurui.Preview, PrintSyurui.Sync, _
                                        False, outputInfoColl, False, False)

        '印刷処理終了
        reportController = Nothing
        ' Because ReportStart is called synchronously, the preview has finished using these
        ' objects before the references are dropped.
        outputInfoColl = Nothing
        VoReportData = Nothing
        ds = Nothing
    End Sub
#End Region

End Class
