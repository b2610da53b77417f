' Loads the consumption tax input data for standard taxation under an exclusive lock and builds a
' tree of input pages. The pages are chosen by the business classification (FormKbn) and the three
' reduced-rate special-case flags. It saves the data when the form closes, and F9 previews the
' same set of forms as PDF reports. All handlers share m_CommonDS: Load fetches it, sets defaults
' and recalculates it, and then adds the tree nodes and calls CreateInstance. Closing and F9 both
' first let the current page close, then run the close check and ExecAutoCalcAll. Only after that
' does closing save the data, while F9 builds the reports.
#Region "インポート"

Imports System.Windows.Forms
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI
Imports System.Data
Imports Jalnorex.Ixvorio.Framework.Library
#End Region

''' <summary>
''' 消費税消費税情報入力（本則課税）
''' </summary>
Public Class frmShz10PerHonsokuInput
    Inherits frmShzTreeInputBase

#Region "メンバ変数"
    ''' <summary>
    ''' Set only in Load's Catch block. FormClosing reads it to skip the page checks and the save,
    ''' so a dataset that failed to load is never written back.
    ''' </summary>
    Private m_IsLoadError As Boolean = False


#End Region

#Region "イベントプロシージャ(フォーム)"

    ''' <summary>
    ''' 画面ロード処理
    ''' </summary>
    Private Sub frmShz10PerHonsokuInput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' Collects the form names of the checkable tree pages, in the same order as their
            ' NodeAdd calls, for CheckTreeNode. Any page added to the tree must also be added
            ' here.
            Dim PageList As New List(Of String)


            '======================================
            '排他制御開始
            '======================================

            RegistExclusion()

            ' The lock is taken before any data is fetched, so a form that fails to get the lock
            ' does no work at all.
            If Me.IsRegistExclusionError Then
                '排他エラーの場合。
                'データを取得すると処理に時間がかかってしまうため
                '処理をせずに画面を閉じます。
                CloseMe()
                ' FormClosing then returns at once. Its Finally skips ReleaseExclusion because
                ' this flag is set, so a lock this form never took is not released.
                Exit Sub
            End If

            '======================================
            '共通情報入力よりデータを読み込み
            '======================================
            m_CommonDS = New Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005.Shz10PerHonsokuInputBusinessLogicGW().GetData(Me.UserContext)

            ' For classification "0", several Kbn flags on row 0 of each appendix table are forced
            ' to True. Fhyo1_1 D and E are set only when neither 5_1 nor 5_2 is on; the rest are
            ' set unconditionally. These flags must be set before CalcIppanAll, which recalculates
            ' the whole dataset. A missing row 0 throws and ends up in the Catch block.
            If Me.FormKbn.Equals("0") = True Then
                ''事業区分0：一般(第一種、第二種)のみの場合、軽減対象が選択されていない場合
                If Not m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn _
                    AndAlso Not m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_2Kbn Then
                    m_CommonDS.Shz10PerFhyo1_1Ippan.T_Shz10PerFhyo1_1Ippan(0).Fhyo1_1Kingaku1_1DKbn = True
                    m_CommonDS.Shz10PerFhyo1_1Ippan.T_Shz10PerFhyo1_1Ippan(0).Fhyo1_1Kingaku1_1EKbn = True
                End If
                m_CommonDS.Shz10PerFhyo1_2Ippan.T_Shz10PerFhyo1_2Ippan(0).Fhyo1_2Kingaku1_1CKbn = True
                m_CommonDS.Shz10PerFhyo2_1Ippan.T_Shz10PerFhyo2_1Ippan(0).Fhyo2_1Kingaku1DKbn = True
                m_CommonDS.Shz10PerFhyo2_1Ippan.T_Shz10PerFhyo2_1Ippan(0).Fhyo2_1Kingaku1EKbn = True
                m_CommonDS.Shz10PerFhyo2_1Ippan.T_Shz10PerFhyo2_1Ippan(0).Fhyo2_1Kingaku9DKbn = True
                m_CommonDS.Shz10PerFhyo2_1Ippan.T_Shz10PerFhyo2_1Ippan(0).Fhyo2_1Kingaku9EKbn = True
                m_CommonDS.Shz10PerFhyo2_2Ippan.T_Shz10PerFhyo2_2Ippan(0).Fhyo2_2Kingaku1CKbn = True
                m_CommonDS.Shz10PerFhyo2_2Ippan.T_Shz10PerFhyo2_2Ippan(0).Fhyo2_2Kingaku9CKbn = True
            End If


            ' The full recalculation runs on a copy from GetAllDataSet, and its result is merged
            ' back into m_CommonDS.
            m_CommonDS.SetDataFromDS(New Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005.ShzHonsokuInputBusinessLogicGW().CalcIppanAll(Me.UserContext, m_CommonDS.GetAllDataSet))

            '事業区分「1:一般+簡易課税」が選択された場合は「課税取引金額計算表」画面を表示する
            If Me.FormKbn.Equals("1") Then
                ' Classification "1" adds five calculation-sheet pages ahead of the common pages.
                ' The F9 handler adds the matching five reports under the same condition.
                NodeAdd("frmShz10PerKazeiJigyo", "[事業]課税取引金額計算表", "frmShz10PerKazeiJigyo", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Standard, CheckState.Checked, Nothing, False)
                NodeAdd("frmShz10PerKazeiNogyo", "[農業]課税取引金額計算表", "frmShz10PerKazeiNogyo", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Standard, CheckState.Checked, Nothing, False)
                NodeAdd("frmShz10PerKazeiFudosan", "[不動産]課税取引金額計算表", "frmShz10PerKazeiFudosan", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Standard, CheckState.Checked, Nothing, False)
                NodeAdd("frmShz10PerKazeiUriage", "課税売上高計算表", "frmShz10PerKazeiUriage", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Standard, CheckState.Checked, Nothing, False)
                NodeAdd("frmShz10PerKazeiShiire", "課税仕入高計算表", "frmShz10PerKazeiShiire", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Standard, CheckState.Checked, Nothing, False)


                PageList.Add("frmShz10PerKazeiJigyo")
                PageList.Add("frmShz10PerKazeiNogyo")
                PageList.Add("frmShz10PerKazeiFudosan")
                PageList.Add("frmShz10PerKazeiUriage")
                PageList.Add("frmShz10PerKazeiShiire")

            End If


            ' The three flags are tested independently, so any combination adds its pages. F9
            ' tests the same flags for the reports, so both places must change together.
            If m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn Then
                '軽減売上割合を使用する課税期間用を選択時
                NodeAdd("frmShz10PerT05x01x", "課税資産の譲渡等の対価の額の計算表(軽減売上割合を使用する課税期間用)", "frmShz10PerT05x01x", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Standard, CheckState.Checked, Nothing, False)
                PageList.Add("frmShz10PerT05x01x")
            End If

            If m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_2Kbn Then
                '軽減仕入割合を使用する課税期間用を選択時
                NodeAdd("frmShz10PerT05x02x", "課税資産の譲渡等の対価の額の計算表(小売等軽減仕入割合を使用する課税期間用)", "frmShz10PerT05x02x", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Standard, CheckState.Checked, Nothing, False)
                PageList.Add("frmShz10PerT05x02x")
            End If

            '軽減売上割合及び小売等軽減仕入割合を使用する課税期間用を選択時
            If m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_3Kbn Then
                NodeAdd("frmShz10PerT05x03x", "課税仕入れ等の税額の計算表(小売等軽減売上割合を使用する課税期間用)", "frmShz10PerT05x03x", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Standard, CheckState.Checked, Nothing, False)
                PageList.Add("frmShz10PerT05x03x")
            End If

            ' These six pages are added for every classification.
            NodeAdd("frmShz10PerFuhyo22", "付表２－２", "frmShz10PerFuhyo22", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Standard, CheckState.Checked, Nothing, False)
            NodeAdd("frmShz10PerFuhyo21", "付表２－１", "frmShz10PerFuhyo21", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Standard, CheckState.Checked, Nothing, False)
            NodeAdd("frmShz10PerFuhyo12", "付表１－２", "frmShz10PerFuhyo12", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Standard, CheckState.Checked, Nothing, False)
            NodeAdd("frmShz10PerFuhyo11", "付表１－１", "frmShz10PerFuhyo11", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Standard, CheckState.Checked, Nothing, False)
            NodeAdd("frmShz10PerShinkokushoIppan", "消費税申告書（一般用）", "frmShz10PerShinkokushoIppan", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Standard, CheckState.Checked, Nothing, False)
            NodeAdd("frmShz10PerKazeihyojun", "課税標準額等の内訳書", "frmShz10PerKazeihyojun", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Standard, CheckState.Checked, Nothing, False)
            '19.2.23.1 消費税の還付申告に関する明細書を追加
            NodeAdd("Kanpu", "消費税の還付申告に関する明細書", String.Empty, Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Default, CheckState.Indeterminate, Nothing, False)
            ' Both sides are children of the "Kanpu" node, which has no form name and an
            ' Indeterminate state. Only these two children go into PageList.
            NodeAdd("frmShzKanpuMeisai", "表面", "frmShzKanpuMeisai", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Standard, CheckState.Checked, "Kanpu", True)
            NodeAdd("frmShzKanpuMeisaiKojin", "裏面", "frmShzKanpuMeisaiKojin", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Standard, CheckState.Checked, "Kanpu", True)

            PageList.Add("frmShz10PerFuhyo22")
            PageList.Add("frmShz10PerFuhyo21")
            PageList.Add("frmShz10PerFuhyo12")
            PageList.Add("frmShz10PerFuhyo11")
            PageList.Add("frmShz10PerShinkokushoIppan")
            PageList.Add("frmShz10PerKazeihyojun")
            PageList.Add("frmShzKanpuMeisai")
            PageList.Add("frmShzKanpuMeisaiKojin")

            'インスタンスの作成。
            CreateInstance()

            ' The tree is expanded before the check marks are set by CheckTreeNode.
            treBase.ExpandAll()

            'レコードがある画面にチェックを入れる。
            ShzUICommon.CheckTreeNode(treBase, PageList)


            Dim ppRow As Jalnorex.Ixvorio.Shz.Data2005.Shz10PerShinkokushoIppanData.T_Shz10PerShinkokushoIppanRow

            ' With no declaration row, a new detached row is created here. It is only added to the
            ' table at the end, after its sales field is filled.
            If m_CommonDS.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan.Count = 0 Then
                '申告書データなし
                ppRow = m_CommonDS.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan.NewT_Shz10PerShinkokushoIppanRow
            Else
                ppRow = m_CommonDS.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0)
            End If


            ' Fills the base-period taxable sales only while it is null, so a stored or typed
            ' value is never overwritten. A DBNull from GetKazeiUriage is stored as is. Otherwise
            ' the amount is kept in thousands: for example 12,345,678 / 1000 = 12,345.678, which
            ' ToHalfAjust rounds to zero decimal places.
            If ppRow.IsKijunkikanKazeiuriageNull Then
                Dim kazeiUriage As Object = GetKazeiUriage()
                ppRow.NKijunkikanKazeiuriage = If(kazeiUriage Is DBNull.Value, kazeiUriage, Math.ToHalfAjust(CDec(kazeiUriage) / 1000, 0))
            End If

            ' A Detached state means the row came from NewT_Shz10PerShinkokushoIppanRow above. Row
            ' 0 of an existing table is already attached and must not be added twice.
            If ppRow.RowState = DataRowState.Detached Then
                m_CommonDS.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan.Rows.Add(ppRow)
            End If

        Catch ex As Exception
            'エラーが発生した旨のエラーメッセージを表示。
            m_IsLoadError = True
            ' After the message, CloseMe triggers FormClosing, which returns early because
            ' m_IsLoadError is set.
            UIUtil.ShowErrorMessage("画面をロードする時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            'すべての処理が終わった後に、画面を閉じる。
            CloseMe()
        End Try

    End Sub

    ''' <summary>
    ''' 画面を閉じる時の処理
    ''' </summary>
    Private Sub frmShz10PerHonsokuInput_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The order is: let the current page close, run the close check, recalculate, then save.
        ' Any cancel stops the sequence before the save.
        Try

            '排他エラーの時、または、ダミー画面からパレットを作成している時は画面クローズ処理を終了する
            If Me.IsRegistExclusionError OrElse m_IsLoadError Then
                ' The early Return still runs Finally, so after a load error the lock is released
                ' while nothing is saved.
                Return
            End If


            If TypeOf Me.CurrentPage Is frmShzTreePageBase Then

                ' A True from the page's PageClose cancels the form close, leaving the page open.
                If CType(Me.CurrentPage, frmShzTreePageBase).PageClose Then
                    e.Cancel = True
                    Return
                End If

            End If

            ' Passes False here, while the F9 handler passes True to the same check. A True result
            ' cancels the close.
            If Me.Is10PerHonsokuCloseCheck(False) Then
                e.Cancel = True
                Return
            End If

            'データセットに値を設定して更新する
            Me.ExecAutoCalcAll()
            ' The whole m_CommonDS is written through the gateway, only after ExecAutoCalcAll has
            ' updated it.
            Dim business As New Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005.Shz10PerHonsokuInputBusinessLogicGW
            business.SetData(Me.UserContext, m_CommonDS)

        Catch ex As Exception
            'エラーが発生した旨のエラーメッセージを表示。
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            ' The close is cancelled, so the form stays open with the input and the lock.
            e.Cancel = True

        Finally
            '排他エラーの時、または、キャンセルフラグがたっていたら排他解除処理はしない
            If Me.IsRegistExclusionError = False AndAlso e.Cancel = False Then
                '排他制御の解除処理。
                ReleaseExclusion()
            End If
        End Try
    End Sub

#End Region

#Region "イベントプロシージャ(ファンクションキー)"

    ''' <summary>
    ''' プレヴューボタンをクリックした時の処理
    ''' </summary>
    Private Sub frmShz10PerHonsokuInput_F9KeyDown() Handles Me.F9KeyDown

        ' Runs the same pre-steps as closing but never saves. A page or close-check refusal simply
        ' ends the preview with no message.
        Try
            ' This empty DataSet is replaced by GetAllDataSet before it is used.
            Dim ds As New DataSet

            'パレット上で選択されていた画面を更新するよう変更※WinApp.
            If TypeOf Me.CurrentPage Is frmShzTreePageBase Then

                If CType(Me.CurrentPage, frmShzTreePageBase).PageClose Then
                    Return
                End If

            End If

            If Me.Is10PerHonsokuCloseCheck(True) Then
                Return
            End If

            'データセットに値を設定する
            Me.ExecAutoCalcAll()

            'バリデートチェック＆スーパーバリデートチェック
            CType(Me.CurrentPage, frmShzTreePageBase).ShowData()

            ' Taken after ExecAutoCalcAll and ShowData, so the reports read the recalculated
            ' values.
            ds = Me.m_CommonDS.GetAllDataSet()

            '消費税申告書（一般用）
            Dim ppInput As New Jalnorex.Ixvorio.Shz.Data2005.ShzReportDataHolderData
            ' The submission date parts are left empty, and PrintKbn is False for this preview.
            ppInput.TeishutsuDate = ""
            ppInput.TeishutsuEra = ""
            ppInput.TeishutsuYear = ""
            ppInput.TeishutsuMonth = ""
            ppInput.TeishutsuDay = ""
            Dim kojinKbn As String = "2"
            ' The number is taken from M_CmmKomonsakiInfo in the same dataset, together with the
            ' result of CheckOutputHojinNumber on that dataset.
            ppInput.MyNumber = ShzUICommon.GetOutputMyNumber(Me.UserContext, kojinKbn, ds.Tables("M_CmmKomonsakiInfo"), ShzUICommon.CheckOutputHojinNumber(ds))
            ppInput.PrintKbn = False

            '出力情報の生成
            Dim outputInfo As New OutputInfoCollection
            ' Each entry names a report edit and shares the same dataset and holder, with count 1
            ' and PDF output. These six reports are included every time.
            outputInfo.add(Me.UserContext, "Shz10PerShinkokushoIppanOutputEdit", 1, ReportSyurui.Pdf, ds, ppInput)
            outputInfo.add(Me.UserContext, "Shz10PerKazeihyojunOutputEdit", 1, ReportSyurui.Pdf, ds, ppInput)
            outputInfo.add(Me.UserContext, "Shz10PerFuhyo11IppanOutputEdit", 1, ReportSyurui.Pdf, ds, ppInput)
            outputInfo.add(Me.UserContext, "Shz10PerFuhyo12IppanOutputEdit", 1, ReportSyurui.Pdf, ds, ppInput)
            outputInfo.add(Me.UserContext, "Shz10PerFuhyo21IppanOutputEdit", 1, ReportSyurui.Pdf, ds, ppInput)
            outputInfo.add(Me.UserContext, "Shz10PerFuhyo22IppanOutputEdit", 1, ReportSyurui.Pdf, ds, ppInput)

            '一般と簡易課税の場合
            If Me.FormKbn.Equals("1") Then
                ' The five calculation-sheet reports mirror the pages added to the tree for
                ' classification "1".
                outputInfo.add(Me.UserContext, "Shz10PerKazeiJigyoOutputEdit", 1, ReportSyurui.Pdf, ds, ppInput)
                outputInfo.add(Me.UserContext, "Shz10PerKazeiNogyoOutputEdit", 1, ReportSyurui.Pdf, ds, ppInput)
                outputInfo.add(Me.UserContext, "Shz10PerKazeiFudosanOutputEdit", 1, ReportSyurui.Pdf, ds, ppInput)
                outputInfo.add(Me.UserContext, "Shz10PerKazeiUriageOutputEdit", 1, ReportSyurui.Pdf, ds, ppInput)
                outputInfo.add(Me.UserContext, "Shz10PerKazeiShiireOutputEdit", 1, ReportSyurui.Pdf, ds, ppInput)
            End If

            If m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn Then
                '軽減売上割合を使用する課税期間用を選択時
                outputInfo.add(Me.UserContext, "Shz10PerT05x01xOutputEdit", 1, ReportSyurui.Pdf, ds, ppInput)
            End If

            If m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_2Kbn Then
                '軽減仕入割合を使用する課税期間用を選択時
                outputInfo.add(Me.UserContext, "Shz10PerT05x02xOutputEdit", 1, ReportSyurui.Pdf, ds, ppInput)
            End If

            '軽減売上割合及び小売等軽減仕入割合を使用する課税期間用を選択時
            If m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_3Kbn Then
                outputInfo.add(Me.UserContext, "Shz10PerT05x03xOutputEdit", 1, ReportSyurui.Pdf, ds, ppInput)
            End If

            ' Both sides of the refund statement are always included, as they are always in the
            ' tree.
            outputInfo.add(Me.UserContext, "ShzKanpuMeisaiOmoteOutputEdit", 1, ReportSyurui.Pdf, ds, ppInput)
            outputInfo.add(Me.UserContext, "ShzKanpuMeisaiUraOutputEdit", 1, ReportSyurui.Pdf, ds, ppInput)

            'プレビュー
            Dim controller As New ReportController(Me)
            ' Starts a device preview of every collected report. Any exception here is caught and
            ' shown by the handler's Catch block.
            controller.ReportStart(Me.UserContext, OutputSyurui.Preview, PrintSyurui.Device, False, outputInfo, False, False)

        Catch ex As Exception
            'エラーが発生した旨のエラーメッセージを表示。
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try

    End Sub


#End Region

End Class
