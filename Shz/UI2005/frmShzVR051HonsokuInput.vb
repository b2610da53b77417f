' Runs a consumption-tax entry form whose pages sit in a navigation tree, and holds a lock on the
' record while the form is open. Load takes the lock first, then fetches the shared dataset
' m_CommonDS, forces some default flags and runs the full calculation before building the tree.
' The tree is built from flags in that dataset, so loading has to come first. F9 validates,
' recalculates and previews a report list chosen by the same flags as the tree, without saving.
' Closing validates, recalculates and saves, and releases the lock only when the close goes ahead.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005

Public Class frmShzVR051HonsokuInput : Inherits frmShzTreeInputBase

#Region " フォーム変数定義 "
    ''' <summary>
    ''' Set only by the Load handler's catch block. FormClosing reads it and then skips validation
    ''' and saving, so a form that failed to load can still close. Because that early Return is
    ''' inside the Try, the Finally block still runs, and a lock taken before the failure is
    ''' released.
    ''' </summary>
    Private Property IsFormOpenException As Boolean = False             ' フォームのOpen中にエラー
    ''' <summary>
    ''' Set only after RegistExclusion succeeds. The Finally block in FormClosing calls
    ''' ReleaseExclusion only when this is set, so a form that never got the lock does not release
    ''' one.
    ''' </summary>
    Private Property HasExclusion As Boolean = False                    ' 排他を行っているかの判定
#End Region

#Region " フォームイベント "

    '-------------------------------------------------------------------------------
    ' フォーム Load
    '-------------------------------------------------------------------------------
    Private Sub MyLoad(ByVal sender As Object, ByVal e As System.EventArgs) _
     Handles Me.Load
        ' The order matters. The lock is taken before any data is read. SetTreeNode reads flags
        ' from m_CommonDS, so it must follow GetDBPageData. The base-period sales are filled in
        ' last, on data that has already been calculated.
        Try
            ' 他者使用中チェック(排他)
            RegistExclusion()
            ' HasExclusion is still False here. The FormClosing handler triggered by CloseMe
            ' returns early on this same flag and releases nothing.
            If IsRegistExclusionError = True Then
                CloseMe()
                Return
            End If
            HasExclusion = True

            ' データセットを取得
            GetDBPageData()

            ' ツリーノードを設定
            SetTreeNode()

            '消費税の基準期間課税売上高と課税売上高(税抜)を入力
            KijunkikanKazeiuriageTenki()

        Catch ex As Exception
            ' Set before CloseMe so that the FormClosing handler it raises skips validation and
            ' saving.
            IsFormOpenException = True
            UIUtil.ShowErrorMessage("画面をロードする時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            CloseMe()
        End Try
    End Sub

    '-------------------------------------------------------------------------------
    ' フォーム FormClosing
    '-------------------------------------------------------------------------------
    Private Sub MyFormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) _
     Handles Me.FormClosing
        Try
            ' エラー発生でフォームが正常に表示されていない場合は終了する。
            If IsFormOpenException = True Then
                Return
            End If

            ' 排他失敗の場合は終了する。
            If IsRegistExclusionError = True Then
                Return
            End If

            ' A close runs the same checks as a preview, with False as the preview flag. A failure
            ' cancels the close and the form stays open.
            If IsValidPageData(False) = False Then
                e.Cancel = True
                Return
            End If

            ' 保存処理
            SaveDBPageData()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            e.Cancel = True
        Finally
            ' The lock is released only when the close goes ahead and this form holds it. A
            ' cancelled close keeps the lock while the form stays open. A save that throws is
            ' reported and cancels the close, so the form stays open and keeps the lock.
            If e.Cancel = False AndAlso HasExclusion = True Then
                ReleaseExclusion()
            End If
        End Try
    End Sub

    '-------------------------------------------------------------------------------
    '　F9キー押下イベント
    '-------------------------------------------------------------------------------
    Private Sub MyF9KeyDown() _
     Handles MyBase.F9KeyDown
        ' Works only in memory: ExecAutoCalcAll changes m_CommonDS, and nothing is saved until the
        ' form closes.
        Try
            ' 必須チェック等を行う
            If IsValidPageData(True) = False Then
                Return
            End If

            ' 自動計算を行う
            ExecAutoCalcAll()

            ' 画面再表示
            DirectCast(CurrentPage, frmShzTreePageBase).ShowData()

            ' 帳票プレビュー
            PreviewReport()

        Catch ex As Exception
            ' The error is reported and the form stays open.
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region " 内部処理 "

    '-------------------------------------------------------------------------------
    ' ツリーノードを設定
    '-------------------------------------------------------------------------------
    Private Sub SetTreeNode()

        ' 親ノード
        Dim nodeList As Generic.Dictionary(Of String, String) = _
            New Generic.Dictionary(Of String, String)

        ' Nodes are added by walking each dictionary's keys. Each key is both the node key and the
        ' page key. Dictionary.Add throws on a duplicate key, and every branch below adds distinct
        ' keys.
        If FormKbn.Equals("1") Then ' 通知表(通知表，確定申告書，還付)
            ' 親ノードに通知表の画面を追加
            nodeList.Add("frmShzVR060KazeiJigyo", "[事業]課税取引金額計算表")
            nodeList.Add("frmShzVR060KazeiNogyo", "[農業]課税取引金額計算表")
            nodeList.Add("frmShzVR060KazeiFudosan", "[不動産]課税取引金額計算表")
            nodeList.Add("frmShzVR060KazeiUriage", "課税売上高計算表")
            nodeList.Add("frmShzVR060KazeiShiire", "課税仕入高計算表")
        End If

        ' 軽減税率の場合
        If Not m_CommonDS.ShzBaseData.T_ShzBase(0).NiwaritokureiKbn = True Then
            ' 軽減売上割合または小売等軽減仕入割合を使用する課税期間の場合
            If m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn = True Then
                ' The two special-rule flags are checked independently, so neither page, one of
                ' them, or both may appear.
                nodeList.Add("frmShz10PerT05x01x", "課税資産の譲渡等の対価の額の計算表(軽減売上割合を使用する課税期間用)")
            End If
            If m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_2Kbn = True Then
                nodeList.Add("frmShz10PerT05x02x", "課税資産の譲渡等の対価の額の計算表(小売等軽減仕入割合を使用する課税期間用)")
            End If
            ' 付表の様式区分が３公表の場合
            If m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("0") = True Then
                ' A style value other than "0" or "1" adds no attachment pages at all. Only the
                ' two pages added after the If block remain.
                nodeList.Add("frmShzVR051Fuhyo23", "付表２－３")
                nodeList.Add("frmShzVR030Fuhyo13", "付表１－３")
                ' 付表の様式区分がH26,H28の場合
            ElseIf m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("1") = True Then
                nodeList.Add("frmShzVR051Fuhyo22", "付表２－２")
                nodeList.Add("frmShzVR051Fuhyo21", "付表２－１")
                nodeList.Add("frmShz10PerFuhyo12", "付表１－２")
                nodeList.Add("frmShz10PerFuhyo11", "付表１－１")
            End If
            ' 二割特例選択の場合
        Else
            ' When NiwaritokureiKbn is True, only this attachment page is added. The special-rule
            ' pages and the refund statement group are not added.
            nodeList.Add("frmShzVR051Fuhyo6", "付表６")
        End If
        ' These two pages are added in every case.
        nodeList.Add("frmShzVR051ShinkokushoIppan", "消費税申告書（一般用）")
        nodeList.Add("frmShz10PerKazeihyojun", "課税標準額等の内訳書")

        ' Every parent page is added with no parent key, a Standard style and a Checked state.
        For Each key As String In nodeList.Keys
            NodeAdd(key, nodeList(key),
                    key, Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Standard,
                    System.Windows.Forms.CheckState.Checked, Nothing, False)
        Next key

        ' 子ノード
        Dim childList As Generic.Dictionary(Of String, String) = _
            New Generic.Dictionary(Of String, String)
        ' 二割特例でない場合
        If Not m_CommonDS.ShzBaseData.T_ShzBase(0).NiwaritokureiKbn Then
            ' The refund statement group exists only when NiwaritokureiKbn is False. Otherwise
            ' childList stays empty.
            childList.Add("frmShzKanpuMeisai", "表面")
            childList.Add("frmShzKanpuMeisaiKojin", "裏面")
            ' The group node is added before its children, because each child names "Kanpu" as its
            ' parent. It gets an empty page key and an Indeterminate state.
            NodeAdd("Kanpu", "消費税の還付申告に関する明細書",
                    String.Empty, Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Default,
                    System.Windows.Forms.CheckState.Indeterminate, Nothing, False)

            For Each key As String In childList.Keys
                NodeAdd(key, childList(key),
                        key, Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Standard,
                        System.Windows.Forms.CheckState.Checked, "Kanpu", True)
            Next key
        End If

        CreateInstance()

        treBase.ExpandAll()

        ' ツリーノードのキー
        Dim nodeKeys As List(Of String) = nodeList.Keys.ToList()
        ' The "Kanpu" group key is not in either dictionary, so only page keys are passed on. When
        ' NiwaritokureiKbn is True, only the parent keys are passed.
        nodeKeys.AddRange(childList.Keys)
        ShzUICommon.CheckTreeNode(treBase, nodeKeys)

    End Sub

    '-------------------------------------------------------------------------------
    ' データセットを取得
    '-------------------------------------------------------------------------------
    Private Sub GetDBPageData()
        ' Replaces m_CommonDS with fresh data from the gateway. The default flags are then set,
        ' and only after that does CalcIppanAll run, so the calculation sees them. SetDataFromDS
        ' writes the results back.
        m_CommonDS = New ShzVR051HonsokuInputBusinessLogicGW().GetData(UserContext)

        ' 通知表、確定、還付の遷移
        UpdateDataForCallFromZai()

        ' データ更新
        UpdateData()

        '計算処理
        m_CommonDS.SetDataFromDS(New ShzHonsokuInputBusinessLogicGW().CalcIppanAll(UserContext, m_CommonDS.GetAllDataSet()))
    End Sub

    '-------------------------------------------------------------------------------
    ' データセットを保存
    '-------------------------------------------------------------------------------
    Private Sub SaveDBPageData()

        ' 0.自動算出をする
        ExecAutoCalcAll()

        ' 2.実行のSaveを呼び出す
        Call New Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005.ShzVR051HonsokuInputBusinessLogicGW().SetData(UserContext, m_CommonDS)

    End Sub

    ''' <summary>
    ''' Only when FormKbn is "0". This sets flags on row 0 of each table, so each table needs at
    ''' least one row. The flags are forced True on every such load, including any that were saved
    ''' as False.
    ''' </summary>
    Private Sub UpdateDataForCallFromZai()
        If FormKbn.Equals("0") Then
            ' These four flags are set only when neither special-rule flag is on. The flags below
            ' are set regardless.
            If Not (m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn = True _
                Or m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_2Kbn = True) Then
                ' この処理は一般の課税標準額のチェックボックをオンする
                With m_CommonDS.Shz10PerFhyo1_1Ippan.T_Shz10PerFhyo1_1Ippan(0)
                    .Fhyo1_1Kingaku1_1DKbn = True   ' eTax-Design項目：0931
                    .Fhyo1_1Kingaku1_1EKbn = True   ' eTax-Design項目：0941
                End With
                With m_CommonDS.ShzVR030Fhyo1_3Ippan.T_ShzVR030Fhyo1_3Ippan(0)
                    .Fhyo1_3Kingaku1_1AKbn = True ' eTax-Design項目：1536
                    .Fhyo1_3Kingaku1_1BKbn = True ' eTax-Design項目：1546
                End With
            End If

            With m_CommonDS.Shz10PerFhyo1_2Ippan.T_Shz10PerFhyo1_2Ippan(0)
                .Fhyo1_2Kingaku1_1CKbn = True ' eTax-Design項目：1061
            End With

            With m_CommonDS.ShzVR051Fhyo2_1Ippan.T_ShzVR051Fhyo2_1Ippan(0)
                .Fhyo2_1Kingaku1DKbn = True ' eTax-Design項目：0781
                .Fhyo2_1Kingaku1EKbn = True ' eTax-Design項目：0791
                .Fhyo2_1Kingaku9DKbn = True ' eTax-Design項目：0981
                .Fhyo2_1Kingaku9EKbn = True ' eTax-Design項目：0991
                .Fhyo2_1Kingaku11EKbn = True ' eTax-Design項目：1011
                .Fhyo2_1Kingaku11DKbn = True ' eTax-Design項目：1021
            End With
            With m_CommonDS.ShzVR051Fhyo2_3Ippan.T_ShzVR051Fhyo2_3Ippan(0)
                .Fhyo2_3Kingaku1AKbn = True ' eTax-Design項目：1592
                .Fhyo2_3Kingaku1BKbn = True ' eTax-Design項目：1602
                .Fhyo2_3Kingaku9AKbn = True ' eTax-Design項目：1480
                .Fhyo2_3Kingaku9BKbn = True ' eTax-Design項目：1494
                .Fhyo2_3Kingaku11AKbn = True ' eTax-Design項目：1508
                .Fhyo2_3Kingaku11BKbn = True ' eTax-Design項目：1525
            End With
            ' Both flags on the first row of the Fuhyo6 table are set as well, whatever
            ' NiwaritokureiKbn holds.
            m_CommonDS.ShzVR051Fhyo6.T_ShzVR051Fhyo6x(0).Fhyo6Kingaku1AKbn = True
            m_CommonDS.ShzVR051Fhyo6.T_ShzVR051Fhyo6x(0).Fhyo6Kingaku1BKbn = True
        End If
    End Sub

    Private Sub UpdateData()
        ' The comparison uses integers from NInt. A style value that converts to 6 or 7 sets the
        ' flag, and one that converts to 5 leaves it as loaded. With FormKbn "0", the same flag is
        ' already set above.
        If NullReplace.NInt("6") <= NullReplace.NInt(m_CommonDS.ShzBaseData.T_ShzBase(0).ShinkokushoYoshikiKbn) Then
            With m_CommonDS.Shz10PerFhyo1_2Ippan.T_Shz10PerFhyo1_2Ippan(0)
                .Fhyo1_2Kingaku1_1CKbn = True ' eTax-Design項目：1061
            End With
        End If
    End Sub

    ''' <summary>
    ''' Fills the base-period taxable sales only when the field is null, so a value already stored
    ''' is never overwritten on load.
    ''' </summary>
    Private Sub KijunkikanKazeiuriageTenki()
        With m_CommonDS.ShzVR051ShinkokushoIppan.T_ShzVR051ShinkokushoIppan(0)
            ' 消費税情報入力(本則課税) ⇒ 課税標準額に対する消費税額の計算(一般用)の「基準期間の課税売上高」
            If .IsKijunkikanKazeiuriageNull Then
                Dim value As Object = GetKazeiUriage()
                ' A DBNull from GetKazeiUriage is stored unchanged. Any other value is divided by
                ' 1000 and rounded to 0 decimals, so 12,345,000 becomes 12,345. A value CDec
                ' cannot convert throws, and the Load handler's catch block handles it.
                .NKijunkikanKazeiuriage = If(value IsNot DBNull.Value, Jalnorex.Ixvorio.Framework.Library.Math.ToHalfAjust(CDec(value) / 1000, 0), value)
            End If
        End With
    End Sub

    ''' <summary>
    ''' Runs three checks in order and stops at the first failure. First the form's Validate, then
    ''' the current page's PageClose (where True means failure), then the close check. Only the
    ''' close check receives isPreview.
    ''' </summary>
    Private Function IsValidPageData(ByVal isPreview As Boolean) As Boolean
        Dim ret As Boolean = True

        ' 入力チェック
        If Not Me.Validate() Then
            ret = False
            Return ret
        End If

        ' PageClose is called only when the current page derives from frmShzTreePageBase. Any
        ' other page skips this check.
        If TypeOf CurrentPage Is frmShzTreePageBase AndAlso DirectCast(Me.CurrentPage, frmShzTreePageBase).PageClose() Then
            ret = False
            Return ret
        End If
        ' VR051本則閉鎖チェック
        If IsVR051HonsokuCloseCheck(isPreview) Then
            ret = False
            Return ret
        End If
        Return ret
    End Function

    ''' <summary>
    ''' Builds one merged DataSet and one holder, and every report in the list uses both. The report
    ''' list follows the same flags as the pages in SetTreeNode, but in a different order.
    ''' </summary>
    Private Sub PreviewReport()
        ' Reportプレビュー
        Dim commonDS As DataSet = m_CommonDS.GetAllDataSet()
        Dim reportHolderData As ShzReportDataHolderData = New ShzReportDataHolderData()
        ' The submission date fields are blanked and PrintKbn is False before the holder is shared
        ' with every report.
        reportHolderData.TeishutsuDate = String.Empty ' 提出日時対策
        reportHolderData.TeishutsuEra = String.Empty
        reportHolderData.TeishutsuYear = String.Empty
        reportHolderData.TeishutsuMonth = String.Empty
        reportHolderData.TeishutsuDay = String.Empty
        ' 個人番号の出力対策 マイナンバー or プラスワン
        reportHolderData.MyNumber = ShzUICommon.GetOutputMyNumber(UserContext, "2", commonDS.Tables("M_CmmKomonsakiInfo"), ShzUICommon.CheckOutputHojinNumber(commonDS))
        reportHolderData.PrintKbn = False ' 印字区分
        Dim reports As List(Of String) = New List(Of String)()

        ' プレビュー対象の帳票リストを設定
        ' 両方の画面共通の帳票の設定
        reports.Add("ShzVR051ShinkokushoIppanOutputEdit")   '1	ShzVR051Shinkokusho	申告書（一般用）	ECRREPORT
        reports.Add("Shz10PerKazeihyojunOutputEdit")  '7	Shz10PerKazeihyojun	課税標準等の内訳書	ECRREPORT
        ' 軽減税率対策 start
        ' 二割特例選択の場合

        If m_CommonDS.ShzBaseData.T_ShzBase(0).NiwaritokureiKbn = True Then
            ' When NiwaritokureiKbn is True, this is the only attachment report. The special-rule
            ' and refund statement reports added further down are skipped as well.
            reports.Add("ShzVR051Fuhyo6OutputEdit") '1  ShzVR051Fuhyo6   消費税額及び地方消費税額の計算書（２割特例用・主たる事業）（一般）
        Else
            ' 軽減税率の場合
            ' 付表の様式区分が３公表の場合
            If m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("0") = True Then
                ' As in the tree, a style value other than "0" or "1" adds no attachment reports.
                reports.Add("ShzVR030Fuhyo13IppanOutputEdit")   '1	ShzVR030Fuhyo13IppanOutputEdit	付表１－３消費税額及び地方消費税額の計算書(一般用)        ECRREPORT
                reports.Add("ShzVR051Fuhyo23IppanOutputEdit")   '1	ShzVR051Fuhyo23IppanOutputEdit	付表２－３課税標準額及び消費税額の計算書(一般用)        ECRREPORT  軽減税率対策
                ' 付表の様式区分がH26，H28の場合
            ElseIf m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("1") = True Then
                reports.Add("Shz10PerFuhyo11IppanOutputEdit")   '1	Shz10PerFuhyo11IppanOutputEdit	付表１－１課税資産の譲渡等の対価の額の計算書(軽減税率不適用用)        ECRREPORT
                reports.Add("Shz10PerFuhyo12IppanOutputEdit")   '1	Shz10PerFuhyo12IppanOutputEdit	付表１－２課税資産の譲渡等の対価の額の計算書(軽減税率適用用)        ECRREPORT
                reports.Add("ShzVR051Fuhyo21IppanOutputEdit")   '1	ShzVR051Fuhyo21IppanOutputEdit	付表２－１課税標準額及び消費税額の計算書(軽減税率不適用用)        ECRREPORT
                reports.Add("ShzVR051Fuhyo22IppanOutputEdit")   '1	ShzVR051Fuhyo22IppanOutputEdit	付表２－２課税標準額及び消費税額の計算書(軽減税率適用用)        ECRREPORT
            End If
        End If
        ' 軽減税率対策 end

        If FormKbn.Equals("1") Then ' 通知表(通知表，確定申告書，還付)
            ' 帳票プロパティにプレビュー帳票リストを設定
            reports.Add("ShzVR060KazeiJigyoOutputEdit")
            reports.Add("ShzVR060KazeiNogyoOutputEdit")
            reports.Add("ShzVR060KazeiFudosanOutputEdit")
            reports.Add("ShzVR060KazeiUriageOutputEdit")
            reports.Add("ShzVR060KazeiShiireOutputEdit")
        End If
        ' 軽減税率対策 start
        If Not m_CommonDS.ShzBaseData.T_ShzBase(0).NiwaritokureiKbn = True Then
            ' Each special-rule report is added on its own flag, matching the optional pages in
            ' the tree.
            If m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn = True Then
                reports.Add("Shz10PerT05x01xOutputEdit") '1	Shz10PerT05x01x	課税資産の譲渡等の対価の額の計算表（軽減売上割合を使用する課税期間用）	’19.09 軽減対策
            End If
            If m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_2Kbn = True Then
                reports.Add("Shz10PerT05x02xOutputEdit") '1	Shz10PerT05x02x	課税資産の譲渡等の対価の額の計算表（小売等軽減仕入割合を使用する課税期間用）	 '19.09 軽減対策
            End If
            ' Both sides of the refund statement are always previewed when NiwaritokureiKbn is
            ' False. This matches the two child pages under the "Kanpu" group.
            reports.Add("ShzKanpuMeisaiOmoteOutputEdit")   '1	ShzKanpuMeisaiOmote 	消費税の還付申告に関する明細書（表）     
            reports.Add("ShzKanpuMeisaiUraOutputEdit") '1	ShzKanpuMeisaiUra 	消費税の還付申告に関する明細書（裏）
        End If
        Dim outputList As OutputInfoCollection = New OutputInfoCollection()
        ' 出力する帳票をすべて設定
        For Each report As String In reports
            ' Every report entry gets the same dataset and holder instance, so the field values
            ' set above apply to all of them.
            outputList.add(UserContext, report, 1, ReportSyurui.frm, commonDS, reportHolderData)
        Next

        ' 帳票プレビュー
        Dim reportController As ReportController = New ReportController(Me)
        ' Opens the preview for the whole list in one call. The Nothing assignments that follow
        ' only drop the local references.
        reportController.ReportStart(UserContext, OutputSyurui.Error_Or_Check_Or_Preview, PrintSyurui.Zei, False, outputList, False, False)
        reportController = Nothing
        outputList = Nothing
        reportHolderData = Nothing
        commonDS = Nothing

    End Sub

#End Region

End Class
