' Runs the simplified-taxation consumption tax input screen as a tree of pages. On load it takes
' the edit lock, fetches the shared dataset m_CommonDS, runs a full calculation and builds the
' page tree, adding extra nodes when FormKbn is "1" or the KeigenTokurei5_1Kbn flag is True. On
' close the current page and Is10PerKaniCloseCheck can each veto; otherwise everything is
' recalculated, m_CommonDS is saved, and the lock is released only if the close goes ahead. F9
' runs the same checks and recalculation, then previews the forms shown in the tree as one report
' batch built from a single snapshot of the dataset. A failed load flags the form so the close
' handler skips checking and saving.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Shz.UI
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports CubeUICommon.Utilities
Imports Infragistics.Win.UltraWinTree

''' --------------------------------------------------------------------------------
''' <summary>
''' 消費税情報入力(簡易課税)
''' </summary>
''' <history>
''' <para>2009/05/01 新規作成</para>
''' </history>
''' --------------------------------------------------------------------------------
Partial Public Class frmShz10PerKaniInput
    Inherits frmShzTreeInputBase

#Region " Private変数定義 "

    ''' <summary>
    ''' Set only when Load throws. The Closing handler then returns at once, so a half-loaded
    ''' dataset is neither checked nor saved, while its Finally block still releases a lock that was
    ''' taken.
    ''' </summary>
    Private m_IsFormError As Boolean = False                '画面エラーフラグ

    '一番最新の税率をここに設定する
    Private m_TargetZeiristu52 As String
    ''' <summary>
    ''' Within this file, these two fields are written only in the Closing handler's Finally block,
    ''' which clears them on every close attempt, whether the close is cancelled or not.
    ''' </summary>
    Private m_TargetZeiristu51 As String

#End Region

#Region "Sub New() 初期化処理"

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        Me.InitializeComponent()

    End Sub

#End Region

#Region " 画面Loadイベント処理 "
    ''' <summary>
    ''' Any exception in these steps shows a message, flags the form and closes it, so a partly
    ''' built tree is never left open.
    ''' </summary>
    Private Sub frmShz10PerKaniInput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Try

            Dim nodeNameList As New List(Of String)

            ' The lock is taken before anything is read. If it fails, the form closes without
            ' fetching data, and Closing skips saving and leaves the lock alone because
            ' IsRegistExclusionError is set.
            Me.RegistExclusion()
            If Me.IsRegistExclusionError Then
                Me.CloseMe()
                Return
            End If

            'データセットの取得
            m_CommonDS = New Shz10PerKaniInputBusinessLogicGW().GetData(Me.UserContext)

            '軽減税率関連の初期処理
            SetKaniKeigenTokurei()

            ' FormKbn "0" forces flags on row 0 of three tables before calculation, so CalcKaniAll
            ' sees them. The two Fhyo4_1 flags are forced only when KeigenTokurei5_1Kbn is False.
            ' Each table must already hold a row 0; otherwise indexing throws and the load-failure
            ' path runs.
            If Me.FormKbn.Equals("0") Then
                '個人の場合、第四種事業の事業所得を使用する
                If m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn = False Then
                    m_CommonDS.Shz10PerFhyo4_1Kani.T_Shz10PerFhyo4_1Kani(0).Fhyo4_1Kingaku1_1DKbn = True
                    m_CommonDS.Shz10PerFhyo4_1Kani.T_Shz10PerFhyo4_1Kani(0).Fhyo4_1Kingaku1_1EKbn = True
                End If

                m_CommonDS.Shz10PerFhyo4_2Kani.T_Shz10PerFhyo4_2Kani(0).Fhyo4_2Kingaku1_1CKbn = True
                m_CommonDS.Shz10PerShinkokushoKani.T_Shz10PerShinkokushoKani(0).KaniKingaku15Kbn = True
            End If

            '計算処理は帳票作成前に行う
            Dim cmmds As DataSet = New ShzKaniInputBusinessLogicGW().CalcKaniAll(UserContext, m_CommonDS.GetAllDataSet())
            ' The calculated copy replaces the data in m_CommonDS, so pages created by
            ' CreateInstance below read calculated values rather than the raw fetch.
            m_CommonDS.SetDataFromDS(cmmds)

            ' FormKbn "1" adds the five calculation-sheet pages ahead of the schedules. Each key
            ' is also queued in nodeNameList, so the list passed to CheckTreeNode matches the
            ' nodes actually added.
            If Me.FormKbn.Equals("1") Then
                Me.NodeAdd("frmShz10PerKazeiJigyo", "[事業]課税取引金額計算表", "frmShz10PerKazeiJigyo", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, Nothing, False)
                Me.NodeAdd("frmShz10PerKazeiNogyo", "[農業]課税取引金額計算表", "frmShz10PerKazeiNogyo", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, Nothing, False)
                Me.NodeAdd("frmShz10PerKazeiFudosan", "[不動産]課税取引金額計算表", "frmShz10PerKazeiFudosan", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, Nothing, False)
                Me.NodeAdd("frmShz10PerKazeiUriage", "課税売上高計算表", "frmShz10PerKazeiUriage", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, Nothing, False)
                Me.NodeAdd("frmShz10PerKazeiShiire", "課税仕入高計算表", "frmShz10PerKazeiShiire", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, Nothing, False)

                nodeNameList.Add("frmShz10PerKazeiJigyo")
                nodeNameList.Add("frmShz10PerKazeiNogyo")
                nodeNameList.Add("frmShz10PerKazeiFudosan")
                nodeNameList.Add("frmShz10PerKazeiUriage")
                nodeNameList.Add("frmShz10PerKazeiShiire")
            End If

            ' Uses the same test as F9 uses for the Shz10PerT05x01xOutputEdit report, so the tree
            ' page and the printed form appear together or not at all.
            If m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn = True Then
                Me.NodeAdd("frmShz10PerT05x01x", "課税資産の譲渡等の対価の額の計算表(軽減売上割合を使用する課税期間用)", "frmShz10PerT05x01x", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, Nothing, False)
                nodeNameList.Add("frmShz10PerT05x01x")
            End If

            ' These six pages are always added, in the order 5-2, 5-1, 4-2, 4-1, return,
            ' breakdown. F9 queues the return and breakdown first instead.
            Me.NodeAdd("frmShz10PerFuhyo52", "付表５－２", "frmShz10PerFuhyo52", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, Nothing, False)
            Me.NodeAdd("frmShz10PerFuhyo51", "付表５－１", "frmShz10PerFuhyo51", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, Nothing, False)
            Me.NodeAdd("frmShz10PerFuhyo42", "付表４－２", "frmShz10PerFuhyo42", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, Nothing, False)
            Me.NodeAdd("frmShz10PerFuhyo41", "付表４－１", "frmShz10PerFuhyo41", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, Nothing, False)
            Me.NodeAdd("frmShz10PerShinkokushoKani", "消費税申告書（簡易課税用）", "frmShz10PerShinkokushoKani", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, Nothing, False)
            Me.NodeAdd("frmShz10PerKazeihyojun", "課税標準額等の内訳書", "frmShz10PerKazeihyojun", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, Nothing, False)

            ' CreateInstance runs only after every NodeAdd, so it sees the complete node set;
            ' ExpandAll then shows every branch open.
            Me.CreateInstance()
            Me.treBase.ExpandAll()

            ' These names go after the conditional ones. With FormKbn "1" and KeigenTokurei5_1Kbn
            ' True, the list holds 12 names: five sheets, T05x01x, then these six.
            nodeNameList.Add("frmShz10PerFuhyo52")
            nodeNameList.Add("frmShz10PerFuhyo51")
            nodeNameList.Add("frmShz10PerFuhyo42")
            nodeNameList.Add("frmShz10PerFuhyo41")
            nodeNameList.Add("frmShz10PerShinkokushoKani")
            nodeNameList.Add("frmShz10PerKazeihyojun")
            ShzUICommon.CheckTreeNode(Me.treBase, nodeNameList)

            Dim rowM52 As Shz10PerShinkokushoKaniData.T_Shz10PerShinkokushoKaniRow
            rowM52 = m_CommonDS.Shz10PerShinkokushoKani.T_Shz10PerShinkokushoKani(0)

            'NULL可能項目にデータがない場合（初回立上時）、Header情報の課税売上値を書き込む
            If rowM52.IsKaniKingaku16Null Then
                ' This runs after CalcKaniAll, so the value was not part of the load-time
                ' calculation; ExecAutoCalcAll on close or F9 recalculates with it. It is filled
                ' only while the column is null, so a stored value, even zero, is kept.
                rowM52.NKaniKingaku16 = Me.GetKazeiUriage()
            End If

        Catch exp As Exception
            UIUtil.ShowErrorMessage("画面をロードする時の処理でエラーが発生しました。", exp, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            ' The flag is set before CloseMe so that the Closing handler, when it runs, skips the
            ' page checks, recalculation and save.
            m_IsFormError = True
            Me.CloseMe()
        End Try

    End Sub
#End Region

#Region " 画面Closeイベント処理 "
    ''' <summary>
    ''' Every Exit Sub and Return inside the Try still passes through Finally. A veto from the page
    ''' or from Is10PerKaniCloseCheck therefore keeps both the form open and the lock held.
    ''' </summary>
    Private Sub frmShz10PerKaniInput_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        Try

            If Me.IsRegistExclusionError OrElse m_IsFormError Then
                Return
            End If

            ' The current page gets the first veto: a True from PageClose cancels closing before
            ' the form-wide check or any save runs.
            If TypeOf Me.CurrentPage Is frmShzTreePageBase AndAlso
                   DirectCast(Me.CurrentPage, frmShzTreePageBase).PageClose() = True Then
                e.Cancel = True
                Exit Sub
            End If

            ' False is passed here while F9 passes True. A True result cancels the close with
            ' nothing recalculated or saved.
            If Me.Is10PerKaniCloseCheck(False) = True Then
                e.Cancel = True
                Exit Sub
            End If

            '===========================================
            '全再計算の実行
            Me.ExecAutoCalcAll()

            'データセットの保存
            Dim gw As New Shz10PerKaniInputBusinessLogicGW
            ' The save follows ExecAutoCalcAll, so the stored totals reflect the latest inputs.
            gw.SetData(Me.UserContext, m_CommonDS)

        Catch exp As Exception
            ' The close is cancelled after an error, so the form stays open with the unsaved
            ' data and keeps the lock.
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", exp, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            e.Cancel = True

        Finally

            ' Example: a vetoed close sets e.Cancel True and skips the release. An early Return
            ' for m_IsFormError leaves e.Cancel False, so a lock taken before the load failed is
            ' still released here.
            If e.Cancel = False AndAlso Me.IsRegistExclusionError = False Then
                ReleaseExclusion()
            End If

            m_TargetZeiristu52 = String.Empty
            m_TargetZeiristu51 = String.Empty

        End Try

    End Sub
#End Region

#Region " ファンクションキー押下処理(F9) 帳票出力処理 "
    ''' <summary>
    ''' Builds a print preview of the current data without saving it. It checks like Closing does,
    ''' recalculates, refreshes the current page, then queues one report edit per form.
    ''' </summary>
    Private Sub frmShz10PerKaniInput_F9KeyDown() Handles MyBase.F9KeyDown

        Dim reportData As ShzReportDataHolderData
        Dim infoCollection As OutputInfoCollection
        Dim cmmds As New DataSet

        Try

            If TypeOf Me.CurrentPage Is frmShzTreePageBase AndAlso
                   DirectCast(Me.CurrentPage, frmShzTreePageBase).PageClose() = True Then
                Exit Sub
            End If

            ' True tells Is10PerKaniCloseCheck that the call is for printing. A True result stops
            ' the preview before any recalculation.
            If Me.Is10PerKaniCloseCheck(True) = True Then
                Exit Sub
            End If

            '===========================================
            '全再計算の実行
            Me.ExecAutoCalcAll()

            '現在の情報で計算しなおす
            DirectCast(Me.CurrentPage, frmShzTreePageBase).ShowData()

            ' The snapshot is taken after ExecAutoCalcAll and ShowData, so every report in the
            ' batch reads the same recalculated data.
            cmmds = m_CommonDS.GetAllDataSet()

            reportData = New ShzReportDataHolderData

            '提出年月日が表示できないため、ダミーの空リストを設定する

            reportData.TeishutsuDate = ""
            reportData.TeishutsuEra = ""
            reportData.TeishutsuYear = ""
            reportData.TeishutsuMonth = ""
            reportData.TeishutsuDay = ""

            '-- 納税地、電話番号、法人番号の印字判定
            Dim printKbn As String = "2"

            ' This form passes printKbn "2" where frmShz10PerKaniInputHojin passes "0". The result
            ' also depends on the M_CmmKomonsakiInfo table and on CheckOutputHojinNumber for the
            ' same snapshot.
            reportData.MyNumber = ShzUICommon.GetOutputMyNumber(Me.UserContext, printKbn, cmmds.Tables("M_CmmKomonsakiInfo"), ShzUICommon.CheckOutputHojinNumber(cmmds))

            reportData.PrintKbn = False

            infoCollection = New OutputInfoCollection

            '<消費税申告書(表紙)> 
            infoCollection.add(UserContext, "Shz10PerShinkokushoKaniOutputEdit", 1, ReportSyurui.Syurui1, cmmds, reportData)

            infoCollection.add(UserContext, "Shz10PerKazeihyojunOutputEdit", 1, ReportSyurui.Syurui1, cmmds, reportData)

            infoCollection.add(UserContext, "Shz10PerFuhyo41KaniOutputEdit", 1, ReportSyurui.Syurui1, cmmds, reportData)

            infoCollection.add(UserContext, "Shz10PerFuhyo42KaniOutputEdit", 1, ReportSyurui.Syurui1, cmmds, reportData)
            ' Schedules 5-1 and 5-2 are each printed through two report edits, unlike the single
            ' edits for 4-1 and 4-2.
            infoCollection.add(UserContext, "Shz10PerFuhyo511KaniOutputEdit", 1, ReportSyurui.Syurui1, cmmds, reportData)
            infoCollection.add(UserContext, "Shz10PerFuhyo512KaniOutputEdit", 1, ReportSyurui.Syurui1, cmmds, reportData)

            infoCollection.add(UserContext, "Shz10PerFuhyo521KaniOutputEdit", 1, ReportSyurui.Syurui1, cmmds, reportData)
            infoCollection.add(UserContext, "Shz10PerFuhyo522KaniOutputEdit", 1, ReportSyurui.Syurui1, cmmds, reportData)

            ' The FormKbn "1" calculation sheets follow the schedules, matching the extra tree
            ' nodes added on load.
            If Me.FormKbn.Equals("1") Then
                infoCollection.add(UserContext, "Shz10PerKazeiJigyoOutputEdit", 1, ReportSyurui.Syurui1, cmmds, reportData)
                infoCollection.add(UserContext, "Shz10PerKazeiNogyoOutputEdit", 1, ReportSyurui.Syurui1, cmmds, reportData)
                infoCollection.add(UserContext, "Shz10PerKazeiFudosanOutputEdit", 1, ReportSyurui.Syurui1, cmmds, reportData)
                infoCollection.add(UserContext, "Shz10PerKazeiUriageOutputEdit", 1, ReportSyurui.Syurui1, cmmds, reportData)
                infoCollection.add(UserContext, "Shz10PerKazeiShiireOutputEdit", 1, ReportSyurui.Syurui1, cmmds, reportData)
            End If

            If m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn = True Then
                infoCollection.add(UserContext, "Shz10PerT05x01xOutputEdit", 1, ReportSyurui.Syurui1, cmmds, reportData)
            End If
            '----------------------
            '帳票出力
            '----------------------
            Dim controller As ReportController = New ReportController(Me)
            ' The whole batch goes out as a single preview, so all the forms share one report
            ' session.
            controller.ReportStart(Me.UserContext, OutputSyurui.PREVIEW, PrintSyurui.PrintSetteiIcpy, False, infoCollection, False, False)

        Catch exp As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", exp, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try

    End Sub
#End Region

#Region " 自動ポジションセット処理 "
    ''' --------------------------------------------------------------------------------
    ''' <summary>
    ''' フォームロード時の自動ポジションセット
    ''' </summary>
    ''' <history>
    ''' <para>2008/08/13 新規作成</para>
    ''' <para>2013/09/12 修正：設計思想変更によりBaseがBaseを呼ぶ形の廃止</para>
    ''' </history>
    ''' --------------------------------------------------------------------------------
    Private Sub GetFirstControlFocus(ByVal targetControl As System.Windows.Forms.Control)

        ShzUICommon.SetPanelScrollPosition(CurrentPage)

        ' The return page always focuses the control named txtRangaiUpper1. Every other page
        ' focuses the first control found from targetControl, after the scroll position has been
        ' set.
        If TypeOf (CurrentPage) Is frmShz10PerShinkokushoKani Then
            Dim tmpTextBox As System.Windows.Forms.Control
            tmpTextBox = UIUtil.FindControl(Me.CurrentPage, "txtRangaiUpper1")
            tmpTextBox.Focus()
        Else
            '帳票確認は移動禁止
            Dim firstControl As System.Windows.Forms.Control

            firstControl = GetFirstControl(targetControl)
            firstControl.Focus()
        End If

    End Sub
#End Region

End Class
