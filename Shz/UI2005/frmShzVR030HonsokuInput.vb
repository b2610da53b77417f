' This form loads one consumption tax return into the shared dataset m_CommonDS, runs the full
' automatic calculation on it, and builds a navigation tree whose pages depend on FormKbn and on
' flags in the base row. On load it registers the exclusion lock before any data is read, and it
' closes itself if registration fails. The lock is released on close only if HasExclusion was set.
' Closing validates the current page, recalculates and saves through the gateway. F9 validates,
' recalculates, redraws the current page and previews a report set chosen by the same flags as the
' tree. GetDBPageData must run before SetTreeNode and KijunkikanKazeiuriageTenki, because both
' read m_CommonDS.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005

''' <summary>
''' 本則課税１－１　画面を表すクラス
''' </summary>
Public Class frmShzVR030HonsokuInput

#Region "メンバー変数"

    ''' <summary>フォームのロード中に例外が発生したかを表す値</summary>
    Private Property IsFormOpenException As Boolean = False

    ''' <summary>複写処理実行時に、排他登録に成功しているか示すフラグ</summary>
    Private Property HasExclusion As Boolean = False

#End Region

#Region "フォームのイベントハンドラ"

    Private Sub MyLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            '排他含む初期処理----------------------------------------------------------------

            '排他処理を登録する
            Me.RegistExclusion()

            '排他処理登録中にエラーが発生したかを参照する。
            If Me.IsRegistExclusionError Then Me.CloseMe() : Exit Sub

            '排他登録のフラグを設定する
            Me.HasExclusion = True

            ' Loads, adjusts and calculates the dataset, so it must come before the tree and the
            ' base-period step, which both read rows from it.
            GetDBPageData()

            SetTreeNode()

            '当社比還付の法改正に伴う修正（自社仕様）
            KijunkikanKazeiuriageTenki()

        Catch ex As Exception
            ' If the load fails after registration, HasExclusion is already True. MyFormClosing
            ' then returns here without setting Cancel, so its Finally still releases the lock.
            Me.IsFormOpenException = True '画面を閉じる時の例外を制御するフラグをセット
            UIUtil.ShowErrorMessage("画面をロードする時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Me.CloseMe()
        End Try
    End Sub

    ''' <summary>
    ''' 画面が閉じた時の処理を行います。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MyFormClosing(ByVal sender As Object, _
        ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            If Me.IsFormOpenException Then '画面を閉じる時の例外を制御するフラグが設定済みなら
                Return
            End If

            '排他登録処理実行中にエラーが発生している時は、クローズ処理は行わない
            If Me.IsRegistExclusionError Then
                Return
            End If

            '現在表示中のページのバリデートチェック
            If Not Me.IsValidPageData(False) Then '入力チェックNGなら
                ' Closing passes False to IsValidPageData, while F9 passes True. Cancelling skips
                ' the save, and the Finally then keeps the lock.
                e.Cancel = True ' 画面クローズを中止する
                Return
            End If

            'DBへの保存処理
            SaveDBPageData()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            ' A failed save keeps the form open with the dataset still in memory, so the user can
            ' correct the input and close again.
            e.Cancel = True
        Finally

            '排他管理中であればキャンセルされても解除
            If Not e.Cancel AndAlso Me.HasExclusion Then
                ' This runs from Finally, so it also follows the early Returns. The lock is kept
                ' when the close was cancelled, by a check or a save that raised an error, and the
                ' form stays open. HasExclusion is set only after registration succeeded, so a lock
                ' this form never obtained is never released here.
                Me.ReleaseExclusion()
            End If

        End Try
    End Sub

    ''' <summary>
    ''' F9キーが押された時の処理を行います
    ''' </summary>
    Private Sub MyF9KeyDown() Handles MyBase.F9KeyDown
        Try
            '現在表示中のページのバリデートチェック
            If Not Me.IsValidPageData(True) Then
                ' An invalid page stops F9 before the calculation and the preview, so nothing is
                ' recalculated or printed.
                Return
            End If

            '自動計算ロジックの実行
            ExecAutoCalcAll()

            '現在表示中のページへのデータの再表示
            DirectCast(Me.CurrentPage, frmShzTreePageBase).ShowData()

            '帳表の印刷を行う
            PreviewReport()

        Catch ex As Exception
            ' Only reports the error. Calculated values already written to m_CommonDS stay in it.
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "ヘルパメソッド"


    ''' <summary>
    ''' 画面ツリーに使用するノードを設定します
    ''' </summary>
    Private Sub SetTreeNode()

        ' Collects the keys of the page nodes, without the "Kanpu" group key, for the check call
        ' at the end.
        Dim TreeKeyName As List(Of String)

        '通常ページ名と表示名のディクショナリ
        Dim FuhyoPageNameDict As New Dictionary(Of String, String)

        ' With FormKbn "1", five calculation-sheet pages are added as well. Any other value omits
        ' them.
        If Me.FormKbn.Equals("1") Then
            FuhyoPageNameDict.Add("frmShz10PerKazeiJigyo", "[事業]課税取引金額計算表")
            FuhyoPageNameDict.Add("frmShz10PerKazeiNogyo", "[農業]課税取引金額計算表")
            FuhyoPageNameDict.Add("frmShz10PerKazeiFudosan", "[不動産]課税取引金額計算表")
            FuhyoPageNameDict.Add("frmShz10PerKazeiUriage", "課税売上高計算表")
            FuhyoPageNameDict.Add("frmShz10PerKazeiShiire", "課税仕入高計算表")
        End If

        ' Only row 0 of T_ShzBase is read, so the base table must hold at least one row. Each of
        ' the three flags adds its own page independently.
        If (m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn) Then
            FuhyoPageNameDict.Add("frmShz10PerT05x01x", "課税資産の譲渡等の対価の額の計算表(軽減売上割合を使用する課税期間用)")                      '５－１－２
        End If
        If (m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_2Kbn) Then
            FuhyoPageNameDict.Add("frmShz10PerT05x02x", "課税資産の譲渡等の対価の額の計算表(小売等軽減仕入割合を使用する課税期間用)")               '５－２－２
        End If
        If (m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_3Kbn) Then
            FuhyoPageNameDict.Add("frmShz10PerT05x03x", "課税仕入れ等の税額の計算表(小売等軽減売上割合を使用する課税期間用)")               '５－３－２
        End If

        ' "0" adds the 2-3 and 1-3 pages, and "1" adds the four 2-2, 2-1, 1-2 and 1-1 pages. Any
        ' other value adds none of them. Every key is distinct, so Dictionary.Add raises no
        ' duplicate-key error.
        If m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("0") Then
            FuhyoPageNameDict.Add("frmShzVR030Fuhyo23", "付表２－３")             '２－３
            FuhyoPageNameDict.Add("frmShzVR030Fuhyo13", "付表１－３")             '１－３
        ElseIf m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("1") Then
            FuhyoPageNameDict.Add("frmShzVR030Fuhyo22", "付表２－２")             '２－２
            FuhyoPageNameDict.Add("frmShzVR030Fuhyo21", "付表２－１")             '２－１
            FuhyoPageNameDict.Add("frmShz10PerFuhyo12", "付表１－２")             '１－２
            FuhyoPageNameDict.Add("frmShz10PerFuhyo11", "付表１－１")             '１－１
        End If

        ' These two pages are added in every case.
        FuhyoPageNameDict.Add("frmShz10PerShinkokushoIppan", "消費税申告書（一般用）")
        FuhyoPageNameDict.Add("frmShz10PerKazeihyojun", "課税標準額等の内訳書")

        For Each str As String In FuhyoPageNameDict.Keys
            ' The page key is passed as both the first and third argument, and Nothing as the
            ' parent, so each of these nodes is top-level and checked.
            NodeAdd(str, FuhyoPageNameDict.Item(str), str, Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Standard, CheckState.Checked, Nothing, False)
        Next

        'Kanpu
        Dim KanpForm As New Dictionary(Of String, String)
        KanpForm.Add("frmShzKanpuMeisai", "表面")           '１－３（還付明細書）
        KanpForm.Add("frmShzKanpuMeisaiKojin", "裏面")           '１－３（還付明細書）

        ' The group node is added before the loop below, whose nodes pass "Kanpu" where the
        ' top-level nodes pass Nothing. It has an empty third argument and an indeterminate check
        ' state.
        Me.NodeAdd("Kanpu", "消費税の還付申告に関する明細書", String.Empty, Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Default, Windows.Forms.CheckState.Indeterminate, Nothing, False)

        For Each str As String In KanpForm.Keys
            NodeAdd(str, KanpForm(str), str, Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Standard, CheckState.Checked, "Kanpu", True)
        Next

        ' Runs only after every node has been added.
        CreateInstance()

        '全て展開
        Me.treBase.ExpandAll()

        ' Example: FormKbn "0", no reduced-rate flags and FuhyoYoshikiKbn "0" give Fuhyo23,
        ' Fuhyo13, ShinkokushoIppan and Kazeihyojun. The two refund keys are then appended, for
        ' six keys in all.
        TreeKeyName = FuhyoPageNameDict.Keys.ToList()
        TreeKeyName.AddRange(KanpForm.Keys)

        ShzUICommon.CheckTreeNode(Me.treBase, TreeKeyName)


    End Sub

    ''' <summary>
    ''' DBからデータベンダークラスを経由してデータセットにデータを取得する
    ''' </summary>
    Private Sub GetDBPageData()
        ' Replaces the whole dataset. The print flags are then set before CalcIppanAll runs, so
        ' the calculation sees them, and its result is loaded back with SetDataFromDS.
        m_CommonDS = New ShzVR030HonsokuInputBusinessLogicGW().GetData(Me.UserContext)

        ''【既存環境向け印字対応】インボイス稟議対象の様式の場合は反映する
        UpdateDataForCallFromZai()

        '自動計算ロジックの実行
        m_CommonDS.SetDataFromDS(New ShzHonsokuInputBusinessLogicGW().CalcIppanAll(Me.UserContext, m_CommonDS.GetAllDataSet()))
    End Sub

    ''' <summary>
    ''' データベンダークラスを経由してデータ更新実行
    ''' </summary>
    Private Sub SaveDBPageData()
        '自動計算ロジックの実行
        ExecAutoCalcAll()

        ' ExecAutoCalcAll runs first, so the saved figures match the current inputs.
        Call New ShzVR030HonsokuInputBusinessLogicGW().SetData(Me.UserContext, m_CommonDS)
    End Sub

#Region "【既存環境向け印字対応】"

    ''' <summary>
    ''' 【既存環境向け印字対応】VR030本則課税の場合は印字反映
    ''' </summary>
    Private Sub UpdateDataForCallFromZai()

        ' Applies only when FormKbn is "0". It only sets flags to True and never clears any, and
        ' row 0 of each table must exist.
        If (Me.FormKbn.Equals("0")) Then
            ' The 1-1 and 1-3 flags are set only when neither the 5-1 nor the 5-2 flag is on. The
            ' 5-3 flag has no effect here.
            If Not (m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn) AndAlso Not (m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_2Kbn) Then
                m_CommonDS.Shz10PerFhyo1_1Ippan.T_Shz10PerFhyo1_1Ippan(0).Fhyo1_1Kingaku1_1DKbn = True
                m_CommonDS.Shz10PerFhyo1_1Ippan.T_Shz10PerFhyo1_1Ippan(0).Fhyo1_1Kingaku1_1EKbn = True
                m_CommonDS.ShzVR030Fhyo1_3Ippan.T_ShzVR030Fhyo1_3Ippan(0).Fhyo1_3Kingaku1_1AKbn = True
                m_CommonDS.ShzVR030Fhyo1_3Ippan.T_ShzVR030Fhyo1_3Ippan(0).Fhyo1_3Kingaku1_1BKbn = True
            End If
            ' These flags on the 1-2, 2-1, 2-2 and 2-3 rows are set whenever FormKbn is "0".
            m_CommonDS.Shz10PerFhyo1_2Ippan.T_Shz10PerFhyo1_2Ippan(0).Fhyo1_2Kingaku1_1CKbn = True

            m_CommonDS.ShzVR030Fhyo2_1Ippan.T_ShzVR030Fhyo2_1Ippan(0).Fhyo2_1Kingaku1DKbn = True
            m_CommonDS.ShzVR030Fhyo2_1Ippan.T_ShzVR030Fhyo2_1Ippan(0).Fhyo2_1Kingaku1EKbn = True
            m_CommonDS.ShzVR030Fhyo2_1Ippan.T_ShzVR030Fhyo2_1Ippan(0).Fhyo2_1Kingaku9DKbn = True
            m_CommonDS.ShzVR030Fhyo2_1Ippan.T_ShzVR030Fhyo2_1Ippan(0).Fhyo2_1Kingaku9EKbn = True

            m_CommonDS.ShzVR030Fhyo2_2Ippan.T_ShzVR030Fhyo2_2Ippan(0).Fhyo2_2Kingaku1CKbn = True
            m_CommonDS.ShzVR030Fhyo2_2Ippan.T_ShzVR030Fhyo2_2Ippan(0).Fhyo2_2Kingaku9CKbn = True

            m_CommonDS.ShzVR030Fhyo2_3Ippan.T_ShzVR030Fhyo2_3Ippan(0).Fhyo2_3Kingaku1AKbn = True
            m_CommonDS.ShzVR030Fhyo2_3Ippan.T_ShzVR030Fhyo2_3Ippan(0).Fhyo2_3Kingaku1BKbn = True
            m_CommonDS.ShzVR030Fhyo2_3Ippan.T_ShzVR030Fhyo2_3Ippan(0).Fhyo2_3Kingaku9AKbn = True
            m_CommonDS.ShzVR030Fhyo2_3Ippan.T_ShzVR030Fhyo2_3Ippan(0).Fhyo2_3Kingaku9BKbn = True


        End If


    End Sub

#End Region

    ''' <summary>
    ''' 【当社比還付の法改正に伴う対応】
    ''' 一般、インボイス本則の場合
    ''' 課税売上割合に準ずる割合の適用を受ける課税期間の基準期間の課税売上高（1000円単位）
    ''' （消費税申告書（一般用）１８の備考欄）の計算処理
    ''' ※消費税申告書（一般用）１８備考欄の課税売上が空欄の場合のみ設定する
    ''' </summary>
    Private Sub KijunkikanKazeiuriageTenki()

        Dim columnBiko As Shz10PerShinkokushoIppanData.T_Shz10PerShinkokushoIppanRow = m_CommonDS.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0)

        ' An existing value is never overwritten, so a figure the user typed in survives every
        ' reload.
        If Not (columnBiko.IsKijunkikanKazeiuriageNull) Then
            Exit Sub
        End If

        ' Returns an Object, which is either DBNull.Value or a value that CDec can convert.
        Dim Uriage As Object = GetKazeiUriage() '---課税売上の取得

        ' Example: 1,234,567 divided by 1000 gives 1234.567, which is passed to ToHalfAjust with 0
        ' digits. DBNull.Value is written back as it is.
        columnBiko.NKijunkikanKazeiuriage = If(Uriage IsNot DBNull.Value, Jalnorex.Ixvorio.Framework.Library.Math.ToHalfAjust(CDec(Uriage) / 1000, 0), Uriage)

    End Sub

    ''' <summary>
    ''' 次画面へ遷移可能かどうかを判断する処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsValidPageData(ByVal isPreview As Boolean) As Boolean
        ' The control validation runs first. The page's PageClose returning True then fails the
        ' check, and pages of other types skip that step.
        If Not Me.Validate Then Return False
        '現在表示中のページへの処理委譲
        If TypeOf (Me.CurrentPage) Is frmShzTreePageBase Then
            If DirectCast(Me.CurrentPage, frmShzTreePageBase).PageClose Then
                Return False
            End If
        End If

        ' A True result from IsVR030HonsokuCloseCheck means the check failed, so the page is
        ' invalid.
        If (IsVR030HonsokuCloseCheck(isPreview)) Then Return False

        Return True

    End Function


    ''' <summary>
    ''' 帳票の出力処理を行います
    ''' </summary>
    Private Sub PreviewReport()


        ' Every report entry shares this one dataset, taken after the recalculation in
        ' MyF9KeyDown.
        Dim dsReport As DataSet = m_CommonDS.GetAllDataSet()

        Dim DH As New ShzReportDataHolderData()
        ' The submission date fields are left blank for the preview.
        DH.TeishutsuDate = String.Empty
        DH.TeishutsuEra = String.Empty
        DH.TeishutsuYear = String.Empty
        DH.TeishutsuMonth = String.Empty
        DH.TeishutsuDay = String.Empty
        ' Passes "2", the client info table and the result of CheckOutputHojinNumber to choose the
        ' number that is printed.
        DH.MyNumber = ShzUICommon.GetOutputMyNumber(Me.UserContext, "2", dsReport.Tables("M_CmmKomonsakiInfo"), ShzUICommon.CheckOutputHojinNumber(dsReport))
        DH.PrintKbn = False


        Dim TargetControlss As New List(Of String)

        TargetControlss.Add("Shz10PerShinkokushoIppanOutputEdit")
        TargetControlss.Add("Shz10PerKazeihyojunOutputEdit")

        ' Uses the same FuhyoYoshikiKbn branches as the tree, so the preview contains the same
        ' schedules as the pages.
        If m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("0") Then
            TargetControlss.Add("ShzVR030Fuhyo13IppanOutputEdit")
            TargetControlss.Add("ShzVR030Fuhyo23IppanOutputEdit")
        ElseIf m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("1") Then
            TargetControlss.Add("Shz10PerFuhyo11IppanOutputEdit")
            TargetControlss.Add("Shz10PerFuhyo12IppanOutputEdit")
            TargetControlss.Add("ShzVR030Fuhyo21IppanOutputEdit")
            TargetControlss.Add("ShzVR030Fuhyo22IppanOutputEdit")
        End If

        If Me.FormKbn.Equals("1") Then
            TargetControlss.Add("Shz10PerKazeiJigyoOutputEdit")
            TargetControlss.Add("Shz10PerKazeiNogyoOutputEdit")
            TargetControlss.Add("Shz10PerKazeiFudosanOutputEdit")
            TargetControlss.Add("Shz10PerKazeiUriageOutputEdit")
            TargetControlss.Add("Shz10PerKazeiShiireOutputEdit")
        End If

        If (m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn) Then
            TargetControlss.Add("Shz10PerT05x01xOutputEdit")                             '５－１－２
        End If

        If (m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_2Kbn) Then
            TargetControlss.Add("Shz10PerT05x02xOutputEdit")                              '５－２－２
        End If

        If (m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_3Kbn) Then
            TargetControlss.Add("Shz10PerT05x03xOutputEdit")                              '５－３－２
        End If

        ' The front and back of the refund statement are always included, matching the "Kanpu"
        ' nodes.
        TargetControlss.Add("ShzKanpuMeisaiOmoteOutputEdit")
        TargetControlss.Add("ShzKanpuMeisaiUraOutputEdit")


        Dim OutputInfoCollection As New OutputInfoCollection()
        For Each Controlname As String In TargetControlss
            ' Every entry gets the same output kind, report kind, dataset and holder, and differs
            ' only by its control name.
            OutputInfoCollection.Add(Me.UserContext, Controlname, OutputSyurui.Syoki_Shinkishin, ReportSyurui.Shinkokunyusyoku_Honsoku, dsReport, DH)
        Next


        Dim rptController As New ReportController(Me)
        ' Starts the engine in preview mode with all the collected entries.
        rptController.ReportStart(Me.UserContext, OutputSyurui.Preview, PrintSyurui.Shinkokunyusyoku, False, OutputInfoCollection, False, False)

        rptController = Nothing
        OutputInfoCollection = Nothing
        DH = Nothing
        dsReport = Nothing


    End Sub

#End Region


End Class
