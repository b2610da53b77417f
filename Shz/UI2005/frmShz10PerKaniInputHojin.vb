' Runs the corporate variant of the simplified-taxation input screen, following the same lock,
' fetch, calculate and build-tree sequence as frmShz10PerKaniInput but through
' Shz10PerKaniInputHojinBusinessLogicGW. It never reads FormKbn, so no flags are forced before
' calculation and no calculation-sheet pages or reports are added; only KeigenTokurei5_1Kbn adds
' the T05x01x page and report. Closing can be vetoed, then recalculates, saves through the same
' gateway and releases the lock only when the close proceeds. F9 previews the return, breakdown
' and schedule reports, plus the optional one, passing printKbn "0".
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
Partial Public Class frmShz10PerKaniInputHojin
    Inherits frmShzTreeInputBase

#Region " Private変数定義 "

    ''' <summary>
    ''' Set only when Load throws. Closing then returns before any check or save, while its Finally
    ''' block still releases a lock that was taken.
    ''' </summary>
    Private m_IsFormError As Boolean = False                '画面エラーフラグ

    '一番最新の税率をここに設定する
    Private m_TargetZeiristu52 As String
    ''' <summary>
    ''' Within this file, these two fields are written only in the Closing handler's Finally block,
    ''' which clears them whether the close proceeds or not.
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
    ''' Calculation runs straight after SetKaniKeigenTokurei with no flags forced, so CalcKaniAll
    ''' sees the fetched values as stored.
    ''' </summary>
    Private Sub frmShz10PerKaniInputHojin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Try
            Dim nodeNameList As New List(Of String)
            ' The lock is taken before the fetch. If it fails, the form closes unread, and Closing
            ' neither saves nor releases anything.
            Me.RegistExclusion()
            If Me.IsRegistExclusionError Then
                Me.CloseMe()
                Return
            End If

            'データセットの取得
            m_CommonDS = New Shz10PerKaniInputHojinBusinessLogicGW().GetData(Me.UserContext)

            '軽減税率関連の初期処理
            SetKaniKeigenTokurei()

            '計算処理は帳票作成前に行う
            Dim cmmds As DataSet = New ShzKaniInputBusinessLogicGW().CalcKaniAll(UserContext, m_CommonDS.GetAllDataSet())
            ' The calculated copy replaces m_CommonDS before any page is created, so pages read
            ' calculated values.
            m_CommonDS.SetDataFromDS(cmmds)

            ' Uses the same test as F9 uses to queue Shz10PerT05x01xOutputEdit, so the page and
            ' the printed form stay in step.
            If m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn = True Then
                Me.NodeAdd("frmShz10PerT05x01x", "課税資産の譲渡等の対価の額の計算表(軽減売上割合を使用する課税期間用)", "frmShz10PerT05x01x", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, Nothing, False)
                nodeNameList.Add("frmShz10PerT05x01x")
            End If


            ' These six pages are always present, in the order 5-2, 5-1, 4-2, 4-1, return,
            ' breakdown.
            Me.NodeAdd("frmShz10PerFuhyo52", "付表５－２", "frmShz10PerFuhyo52", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, Nothing, False)
            Me.NodeAdd("frmShz10PerFuhyo51", "付表５－１", "frmShz10PerFuhyo51", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, Nothing, False)
            Me.NodeAdd("frmShz10PerFuhyo42", "付表４－２", "frmShz10PerFuhyo42", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, Nothing, False)
            Me.NodeAdd("frmShz10PerFuhyo41", "付表４－１", "frmShz10PerFuhyo41", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, Nothing, False)
            Me.NodeAdd("frmShz10PerShinkokushoKani", "消費税申告書（簡易課税用）", "frmShz10PerShinkokushoKani", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, Nothing, False)
            Me.NodeAdd("frmShz10PerKazeihyojun", "課税標準額等の内訳書", "frmShz10PerKazeihyojun", Nothing, Nothing, NodeStyle.Standard, CheckState.Checked, Nothing, False)

            ' CreateInstance runs only after every NodeAdd, so it sees the complete node set.
            Me.CreateInstance()
            Me.treBase.ExpandAll()

            ' The list holds seven names when KeigenTokurei5_1Kbn is True and six otherwise,
            ' matching the nodes added.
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
                ' This runs after CalcKaniAll, so the value is first calculated with on close or
                ' F9. It fills only a null column, so a stored zero is kept.
                rowM52.NKaniKingaku16 = Me.GetKazeiUriage()
            End If

        Catch exp As Exception
            UIUtil.ShowErrorMessage("画面をロードする時の処理でエラーが発生しました。", exp, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            ' The flag makes the Closing handler skip the page checks, recalculation and save when
            ' CloseMe triggers it.
            m_IsFormError = True
            Me.CloseMe()
        End Try

    End Sub
#End Region

#Region " 画面Closeイベント処理 "
    ''' <summary>
    ''' Exit Sub and Return inside the Try still pass through Finally, so the lock release there is
    ''' decided only by e.Cancel and IsRegistExclusionError.
    ''' </summary>
    Private Sub frmShz10PerKaniInputHojin_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        Try

            If Me.IsRegistExclusionError OrElse m_IsFormError Then
                Return
            End If

            ' A True from the current page's PageClose cancels closing before the form-wide check
            ' or any save.
            If TypeOf Me.CurrentPage Is frmShzTreePageBase AndAlso
                   DirectCast(Me.CurrentPage, frmShzTreePageBase).PageClose() = True Then
                e.Cancel = True
                Exit Sub
            End If

            ' False marks this as a close; F9 passes True. A True result cancels with nothing
            ' saved.
            If Me.Is10PerKaniCloseCheck(False) = True Then
                e.Cancel = True
                Exit Sub
            End If

            '===========================================
            '全再計算の実行
            Me.ExecAutoCalcAll()

            'データセットの保存
            Dim gw As New Shz10PerKaniInputHojinBusinessLogicGW
            ' The save follows ExecAutoCalcAll, so stored totals match the current inputs.
            gw.SetData(Me.UserContext, m_CommonDS)

        Catch exp As Exception
            ' After an error the close is cancelled, so the form stays open with the unsaved data
            ' and keeps the lock.
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", exp, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            e.Cancel = True

        Finally

            ' Example: a vetoed close leaves the lock held; an early Return after a load failure
            ' leaves e.Cancel False, so the lock is released.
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
    ''' Previews the current data without saving it, after the same page and form-wide checks as
    ''' Closing.
    ''' </summary>
    Private Sub frmShz10PerKaniInputHojin_F9KeyDown() Handles MyBase.F9KeyDown

        Dim reportData As ShzReportDataHolderData
        Dim infoCollection As OutputInfoCollection
        Dim cmmds As New DataSet

        Try

            If TypeOf Me.CurrentPage Is frmShzTreePageBase AndAlso
                   DirectCast(Me.CurrentPage, frmShzTreePageBase).PageClose() = True Then
                Exit Sub
            End If

            ' True marks this call as printing. A True result stops the preview before
            ' recalculation.
            If Me.Is10PerKaniCloseCheck(True) = True Then
                Exit Sub
            End If

            '===========================================
            '全再計算の実行
            Me.ExecAutoCalcAll()

            '現在の情報で計算しなおす
            DirectCast(Me.CurrentPage, frmShzTreePageBase).ShowData()

            ' The snapshot follows ExecAutoCalcAll and ShowData, so every report in the batch
            ' reads the same data.
            cmmds = m_CommonDS.GetAllDataSet()

            reportData = New ShzReportDataHolderData

            '提出年月日が表示できないため、ダミーの空リストを設定する

            reportData.TeishutsuDate = ""
            reportData.TeishutsuEra = ""
            reportData.TeishutsuYear = ""
            reportData.TeishutsuMonth = ""
            reportData.TeishutsuDay = ""

            '-- 納税地、電話番号、法人番号の印字判定
            Dim printKbn As String = "0"

            ' This form passes printKbn "0" where frmShz10PerKaniInput passes "2".
            reportData.MyNumber = ShzUICommon.GetOutputMyNumber(Me.UserContext, printKbn, cmmds.Tables("M_CmmKomonsakiInfo"), ShzUICommon.CheckOutputHojinNumber(cmmds))

            reportData.PrintKbn = False

            infoCollection = New OutputInfoCollection

            '<消費税申告書(表紙)> 
            infoCollection.add(UserContext, "Shz10PerShinkokushoKaniOutputEdit", 1, ReportSyurui.Syurui1, cmmds, reportData)

            infoCollection.add(UserContext, "Shz10PerKazeihyojunOutputEdit", 1, ReportSyurui.Syurui1, cmmds, reportData)

            infoCollection.add(UserContext, "Shz10PerFuhyo41KaniOutputEdit", 1, ReportSyurui.Syurui1, cmmds, reportData)

            infoCollection.add(UserContext, "Shz10PerFuhyo42KaniOutputEdit", 1, ReportSyurui.Syurui1, cmmds, reportData)
            ' Schedules 5-1 and 5-2 are each printed through two report edits.
            infoCollection.add(UserContext, "Shz10PerFuhyo511KaniOutputEdit", 1, ReportSyurui.Syurui1, cmmds, reportData)
            infoCollection.add(UserContext, "Shz10PerFuhyo512KaniOutputEdit", 1, ReportSyurui.Syurui1, cmmds, reportData)

            infoCollection.add(UserContext, "Shz10PerFuhyo521KaniOutputEdit", 1, ReportSyurui.Syurui1, cmmds, reportData)
            infoCollection.add(UserContext, "Shz10PerFuhyo522KaniOutputEdit", 1, ReportSyurui.Syurui1, cmmds, reportData)

            ' With no FormKbn branch, this optional report is the only conditional entry, so the
            ' batch holds eight or nine edits.
            If m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn = True Then
                infoCollection.add(UserContext, "Shz10PerT05x01xOutputEdit", 1, ReportSyurui.Syurui1, cmmds, reportData)
            End If
            '----------------------
            '帳票出力
            '----------------------
            Dim controller As ReportController = New ReportController(Me)
            ' The batch is shown as a single preview rather than printed directly.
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

        ' The return page always focuses txtRangaiUpper1. Other pages focus the first control
        ' found from targetControl.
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
