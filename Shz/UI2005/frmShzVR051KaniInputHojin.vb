' Loads a corporation's simplified-taxation consumption tax return, locks it for editing, shows
' its pages in a tree, and saves it when the form closes. MyLoad takes the lock, fills the shared
' m_CommonDS, recalculates it, builds the tree and fills the base-period taxable sales if that
' value is empty. MyClosing validates, recalculates and saves, and releases the lock only when the
' close goes ahead. F9 validates, recalculates, redraws the current page and previews the reports.
' NiwaritokureiKbn, FuhyoYoshikiKbn and KeigenTokurei5_1Kbn decide which pages and reports appear,
' and both the tree and the preview use the same rules.
#Region "Imports"
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
#End Region

''' <summary>
''' IsFormOpenException and HasExclusion carry facts from MyLoad to MyClosing, so that a failed load
''' neither saves nor keeps the lock.
''' </summary>
Public Class frmShzVR051KaniInputHojin

#Region "Fields"
    ''' <summary>IsFormOpenException</summary>
    Private Property IsFormOpenException As Boolean = False
    ''' <summary>HasExclusion</summary>
    Private Property HasExclusion As Boolean = False
#End Region

#Region "Methods"

#Region "Event"

#Region "Myイベント"
    ''' <summary>
    ''' Myロード処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MyLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The lock is taken before any data is read, so a form that cannot get the lock never
        ' loads or saves data.
        Try
            ' 排他制御
            Me.RegistExclusion()
            ' On a lock error the form closes at once, and MyClosing sees IsRegistExclusionError
            ' and skips validation and saving.
            If (Me.IsRegistExclusionError = True) Then
                MyBase.CloseMe()
                Exit Sub
            End If

            ' 排他制御
            Me.HasExclusion = True

            ' DBデータの取得
            Me.GetDBPageData()

            ' ノードセット
            Me.SetTreeNode()

            ' ============================================================
            '基準期間課税売上高の表示を制御
            ' ============================================================
            Me.KijunkikanKazeiuriageTenki()
        Catch ex As Exception
            ' Marks the load as failed so MyClosing skips validation and saving of a partly loaded
            ' dataset. If HasExclusion was already set, the lock is still released in Finally.
            Me.IsFormOpenException = True
            UIUtil.ShowErrorMessage("画面をロードする時の処理でエラーが発生しました。", ex, _
              MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            MyBase.CloseMe()
        End Try

    End Sub

    ''' <summary>
    ''' Myクロージング処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MyClosing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Exit Try in the early branches still runs Finally, so a failed load or lock error closes
        ' without saving but still reaches the lock release check.
        Try
            ' フォームのロード処理で閉じられても、クロージング処理をCancel
            If Me.IsFormOpenException = True Then
                Exit Try
            End If
            If Me.IsRegistExclusionError = True Then
                Exit Try
            End If

            ' ページのデータチェックを行う
            If Me.IsValidPageData(False) = False Then
                ' Cancelling keeps the form open with its lock held, so the user can correct the
                ' input before closing again.
                e.Cancel = True
                Exit Try
            End If

            ' DBデータの更新
            Me.SaveDBPageData()


        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", ex, _
              MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            e.Cancel = True

        Finally
            ' The lock is released on every close that is not cancelled; a save that threw
            ' cancels the close.
            If e.Cancel = False Then
                ' Only a form that actually took the lock in MyLoad releases it, so a form closed
                ' after a lock error calls no release.
                If Me.HasExclusion = True Then
                    ' 排他制御終了処理
                    Me.ReleaseExclusion()
                End If
            End If
        End Try
    End Sub

    ''' <summary>
    ''' F9キー押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MyF9KeyDown() Handles MyBase.F9KeyDown
        Try
            ' Validation runs with isPreview True. If it fails, nothing is recalculated, redrawn
            ' or previewed.
            If (Me.IsValidPageData(True) = False) Then
                Exit Sub
            End If

            '全計算処理
            Me.ExecAutoCalcAll()

            ' 現在のページを再表示
            DirectCast(Me.CurrentPage, frmShzTreePageBase).ShowData()

            ' プレビュー処理
            Me.PreviewReport()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, _
              MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#End Region

#Region "Method"

#Region "共通"
    ''' <summary>
    ''' 納税計算書ノード、ページセット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetTreeNode()

        ' Keys are form names and values are page titles. NodeAdd gets the key as both node key
        ' and form name, and the key list later sets the check boxes.
        Dim list As List(Of String)
        Dim dic As New Dictionary(Of String, String)
        ' Reads row 0 of T_ShzBase, so the base table must hold a row. For example,
        ' NiwaritokureiKbn False, FuhyoYoshikiKbn "1" and KeigenTokurei5_1Kbn True give seven
        ' pages, while NiwaritokureiKbn True gives three: 付表６ and the two common pages.
        If Not m_CommonDS.ShzBaseData.T_ShzBase(0).NiwaritokureiKbn Then
            If (m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn) Then '5_1
                dic.Add("frmShz10PerT05x01x", "課税資産の譲渡等の対価の額の計算表(軽減売上割合を使用する課税期間用)")
            End If

            ' A FuhyoYoshikiKbn other than "0" or "1" adds no 付表 pages, leaving only the optional
            ' 5_1 page and the two common pages.
            If m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("0") Then
                dic.Add("frmShzVR030Fuhyo53", "付表５－３")    '付表５－３
                dic.Add("frmShzVR030Fuhyo43", "付表４－３")    '付表４－３
            ElseIf m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("1") Then
                dic.Add("frmShz10PerFuhyo52", "付表５－２")    '付表５－２
                dic.Add("frmShz10PerFuhyo51", "付表５－１")    '付表５－１
                dic.Add("frmShz10PerFuhyo42", "付表４－２")    '付表４－２
                dic.Add("frmShz10PerFuhyo41", "付表４－１")    '付表４－１
            End If
        Else
            dic.Add("frmShzVR051Fuhyo6", "付表６")          '付表６
        End If

        ' Dictionary.Add throws on a duplicate key. The keys here are all distinct across every
        ' branch.
        dic.Add("frmShzVR051ShinkokushoKani", "消費税申告書（簡易課税用）")   '消費税申告書（簡易課税用）
        dic.Add("frmShz10PerKazeihyojun", "課税標準額等の内訳書")   '課税標準額等の内訳書

        For Each pagetitle As String In dic.Keys
            'ページタイトルとフォーム名をツリービューに登録する
            Me.NodeAdd(pagetitle, dic(pagetitle), pagetitle, Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Standard, CheckState.Checked, Nothing, False)
        Next

        'ページをインスタンス化する
        CreateInstance()
        ' The tree is expanded only after the pages are created, and the check boxes are set last
        ' from the same key list.
        Me.treBase.ExpandAll()

        '全てのチェックボックスにチェックを入れる
        list = dic.Keys.ToList

        ' チェックボックスの一括セット
        ShzUICommon.CheckTreeNode(treBase, list)

    End Sub

    ''' <summary>
    ''' DBからデータを取得する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetDBPageData()

        ' データ取得
        m_CommonDS = New ShzVR051KaniInputHojinBusinessLogicGW().GetData(Me.UserContext)

        ' ============================================================
        '軽減売上割合を使用する旨の届出を行っている課税期間の場合
        ' ============================================================
        SetKaniKeigenTokurei()

        ' 再集計
        Dim logicGW As New ShzKaniInputBusinessLogicGW()
        ' The recalculated data sets replace the contents of m_CommonDS. This runs after
        ' SetKaniKeigenTokurei, so the recalculation sees what it set.
        m_CommonDS.SetDataFromDS(logicGW.CalcKaniAll(Me.UserContext, m_CommonDS.GetAllDataSet()))


    End Sub

    ''' <summary>
    ''' DBに入力データを更新する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SaveDBPageData()

        ' 全計算処理
        ExecAutoCalcAll()

        ' データ登録
        Call New ShzVR051KaniInputHojinBusinessLogicGW().SetData(Me.UserContext, m_CommonDS)

    End Sub

    ''' <summary>
    ''' 基準期間課税売上高の表示を制御
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub KijunkikanKazeiuriageTenki()
        ' データセット作成
        With m_CommonDS.ShzVR051ShinkokushoKani.T_ShzVR051ShinkokushoKani(0)
            ' 課税売上高の取得
            If (.IsKaniKingaku16Null) Then
                ' Fills NKaniKingaku16 only when KaniKingaku16 is null, so a stored value is never
                ' overwritten. It must run after GetDBPageData has filled m_CommonDS.
                .NKaniKingaku16 = GetKazeiUriage()
            End If
        End With
    End Sub

    ''' <summary>
    ''' ページデータの入力チェックを行う
    ''' </summary>
    ''' <returns>エラー有:False、エラー無:True</returns>
    ''' <remarks></remarks>
    Private Function IsValidPageData(ByVal isPreview As Boolean) As Boolean

        ' 画面遷移時に全てのチェック処理を呼ぶ
        If (Me.Validate = False) Then
            ' Me.Validate runs the focused control's validation first. A failure there stops the
            ' check before any page or close check runs.
            Return False
        End If

        ' CurrentPage がフォームの場合
        If TypeOf (Me.CurrentPage) Is frmShzTreePageBase Then
            ' ページの DBに依存しない入力チェックを行う
            If (DirectCast(Me.CurrentPage, frmShzTreePageBase).PageClose = True) Then
                ' PageClose returning True means the current page found an input error, which
                ' blocks the close or the preview.
                Return False
            End If
        End If


        '-------------------------------------------------------------------------  
        'メイン以外の、ツリーに表示されていないページで、開いたフォームに問題がある場合
        'フォームに付随したエラーメッセージは、そのフォーム上で表示
        Return Not Me.IsVR051KaniCloseCheck(isPreview)

    End Function

    ''' <summary>
    ''' プレビュー処理
    ''' 消費税申告書（簡易課税用）画面のプレビュー処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub PreviewReport()
        ' Report IDs are added in a fixed order, and the same order is used to build the
        ' OutputInfoCollection.
        Dim useReports As List(Of String)    'プレビュー画面を表示するページのデータを持つページリスト

        '------------------------------------------------
        '設定
        '------------------------------------------------
        Dim ds As DataSet = m_CommonDS.GetAllDataSet
        'ReportHolderの設定
        Dim holder As New ShzReportDataHolderData
        ' The submission date fields are cleared, so the preview carries no submission date.
        holder.TeishutsuDate = String.Empty
        holder.TeishutsuEra = String.Empty
        holder.TeishutsuYear = String.Empty
        holder.TeishutsuMonth = String.Empty
        holder.TeishutsuDay = String.Empty
        ' The corporate number count is passed on so GetOutputMyNumber can choose the number it
        ' puts on the forms.
        Dim hojinCount As Integer = ShzUICommon.CheckOutputHojinNumber(ds)
        '個人番号、法人番号を設定する
        holder.MyNumber = ShzUICommon.GetOutputMyNumber(Me.UserContext, "0", ds.Tables("M_CmmKomonsakiInfo"), hojinCount)
        holder.PrintKbn = False

        ' 出力帳票のリストをインスタンス化する
        useReports = New List(Of String)
        ' 消費税申告書（簡易課税用）を登録する
        useReports.Add("ShzVR051ShinkokushoKaniOutputEdit")
        ' 課税標準額等の内訳書IDを登録する
        useReports.Add("Shz10PerKazeihyojunOutputEdit")

        ' Follows the same branching as SetTreeNode. For example, NiwaritokureiKbn False,
        ' FuhyoYoshikiKbn "0" and KeigenTokurei5_1Kbn True give two common reports plus three plus
        ' one, six in all.
        If Not m_CommonDS.ShzBaseData.T_ShzBase(0).NiwaritokureiKbn Then
            If (m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("0")) Then
                useReports.Add("ShzVR030Fuhyo43KaniOutputEdit")
                useReports.Add("ShzVR030Fuhyo531KaniOutputEdit")
                useReports.Add("ShzVR030Fuhyo532KaniOutputEdit")
            ElseIf (m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("1")) Then
                useReports.Add("Shz10PerFuhyo41KaniOutputEdit")
                useReports.Add("Shz10PerFuhyo42KaniOutputEdit")
                useReports.Add("Shz10PerFuhyo511KaniOutputEdit")
                useReports.Add("Shz10PerFuhyo512KaniOutputEdit")
                useReports.Add("Shz10PerFuhyo521KaniOutputEdit")
                useReports.Add("Shz10PerFuhyo522KaniOutputEdit")
            End If

            If (m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn) Then
                useReports.Add("Shz10PerT05x01xOutputEdit")
            End If

        Else
            '付表６
            useReports.Add("ShzVR051Fuhyo6OutputEdit")
        End If

        '-----------------------------------------------------
        'OutputInfoオブジェクト作成
        'リスト作成
        Dim reportInfo As New OutputInfoCollection

        ' Each report is added with a copy count of 1 as XML, and all of them share the same data
        ' set and holder.
        For Each reportID As String In useReports
            reportInfo.add(Me.UserContext, reportID, 1, ReportSyurui.Xml, ds, holder)
        Next

        'プレビュー画面表示処理
        Dim rcrep As New ReportController(Me)
        ' Starts the report controller in preview mode with the collected reports.
        rcrep.ReportStart(Me.UserContext, OutputSyurui.Preview, PrintSyurui.Print, False, reportInfo, False, False)
        ' Setting these to Nothing only drops the local references once the preview has been
        ' started.
        rcrep = Nothing
        reportInfo = Nothing
        holder = Nothing
        ds = Nothing

    End Sub
#End Region

#End Region

#End Region

End Class
