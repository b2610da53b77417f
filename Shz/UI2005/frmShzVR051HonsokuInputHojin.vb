' Drives a tree-based input screen for a general-method consumption tax return. On load it takes
' the exclusion lock, loads the shared dataset m_CommonDS and runs the general bulk calculation on
' it. It then builds the tree of page forms from the flags in the first T_ShzBase row and fills
' the base-period taxable sales amount when that amount is empty. Closing validates, recalculates
' and saves before the lock is released, and F9 validates, recalculates, redraws the current page
' and opens a report preview. The tree and the report list are chosen from the same
' NiwaritokureiKbn, FuhyoYoshikiKbn and KeigenTokurei flags, so a change to one branch usually
' needs the matching change in the other.
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.UI
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005

Public Class frmShzVR051HonsokuInputHojin
    Inherits frmShzTreeInputBase

#Region "DECLARATION"

    ''' <summary>
    ''' Set only when loading throws. The closing handler then skips validation and saving, so the
    ''' close started by the load handler's CloseMe is not cancelled.
    ''' </summary>
    Private Property IsFormOpenException As Boolean = False
    ''' <summary>
    ''' True once RegistExclusion has succeeded. The closing handler releases the lock only when
    ''' this is set, so a form whose lock registration failed never releases a lock it does not
    ''' hold.
    ''' </summary>
    Private Property HasExclusion As Boolean = False

#End Region

#Region "FOCUS INITIALIZE"

#End Region

#Region "FORM NOTIFY EVENTS"
    Private Sub MyLoad(sender As Object, e As System.EventArgs) _
                                                          Handles Me.Load
        Try
            ' The lock is taken before any data is read. When registration fails, the form closes
            ' at once and HasExclusion stays False.
            RegistExclusion()
            If Me.IsRegistExclusionError Then
                MyBase.CloseMe()
                Exit Sub
            End If
            Me.HasExclusion = True

            ' Must come first, because SetTreeNode and KijunkikanKazeiuriageTenki both read rows
            ' of m_CommonDS, which is only assigned here.
            GetDBPageData()
            '木の情報セット
            SetTreeNode()

            '機器間送信（課税売上集計期間）
            KijunkikanKazeiuriageTenki()
        Catch ex As Exception
            '起動フラグをONにする
            Me.IsFormOpenException = True
            UIUtil.ShowErrorMessage("画面をロードする時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            MyBase.CloseMe()
        End Try
    End Sub

    Private Sub MyFormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) _
                                                          Handles Me.FormClosing
        Try
            ' After a failed load, nothing is validated or saved. Because e.Cancel is still False,
            ' the Finally block still releases a lock that was taken before the failure.
            If IsFormOpenException = True Then
                Exit Sub
            End If
            If Me.IsRegistExclusionError Then
                Exit Sub
            End If

            ' False marks this as a close rather than a preview. Any failed check keeps the form
            ' open, with no save and no lock release.
            If Not IsValidPageData(False) Then
                e.Cancel = True
                Exit Sub
            End If

            ' An exception while saving is reported and cancels the close, so the Finally block
            ' keeps the lock.
            SaveDBPageData()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            e.Cancel = True
        Finally
            ' Runs on every exit path, including the early Exit Subs, and releases the lock only
            ' when the close really goes ahead.
            If Not e.Cancel AndAlso Me.HasExclusion Then
                ReleaseExclusion()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' F9キー押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MyF9KeyDown() Handles MyBase.F9KeyDown
        Try
             ' Checks with isPreview True. When a check fails, nothing is recalculated or printed.
             If Not IsValidPageData(True) Then
                   Exit Sub
             End If
             ' Recalculates before redrawing the page and building the preview, so the screen and
             ' the reports show the same figures.
             Call ExecAutoCalcAll()
             CType(MyBase.CurrentPage, frmShzTreePageBase).ShowData()
             Call PreviewReport()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "ツリーセット"
    ''' <summary>
    ''' ツリーノードの作成
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetTreeNode()
        Dim listForm As List(Of String)
        Dim formDic As New Dictionary(Of String, String)
        Dim kanpuDic As Dictionary(Of String, String)

        ' Without NiwaritokureiKbn, the table forms depend on the two KeigenTokurei flags and on
        ' FuhyoYoshikiKbn; a FuhyoYoshikiKbn other than "0" or "1" adds no attached-table forms.
        ' With NiwaritokureiKbn set, only the Fuhyo6 form is added.
        If Not Me.m_CommonDS.ShzBaseData.T_ShzBase(0).NiwaritokureiKbn Then
            If Me.m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn Then
                formDic.Add("frmShz10PerT05x01x", "課税資産の譲渡等の対価の額の計算表(軽減売上割合を使用する課税期間用)")
            End If
            If Me.m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_2Kbn Then
                formDic.Add("frmShz10PerT05x02x", "課税資産の譲渡等の対価の額の計算表(小売等軽減仕入割合を使用する課税期間用)")
            End If

            If Me.m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("0") Then
                formDic.Add("frmShzVR051Fuhyo23", "付表２－３")
                formDic.Add("frmShzVR030Fuhyo13", "付表１－３")
            ElseIf Me.m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("1") Then
                formDic.Add("frmShzVR051Fuhyo22", "付表２－２")
                formDic.Add("frmShzVR051Fuhyo21", "付表２－１")
                formDic.Add("frmShz10PerFuhyo12", "付表１－２")
                formDic.Add("frmShz10PerFuhyo11", "付表１－１")
            End If
        Else
            formDic.Add("frmShzVR051Fuhyo6", "付表６")
        End If

        ' The return form and the breakdown form are added in every case.
        formDic.Add("frmShzVR051ShinkokushoIppan", "消費税申告書（一般用）")

        formDic.Add("frmShz10PerKazeihyojun", "課税標準額等の内訳書")
        For Each strKey In formDic.Keys
            ' Each form name is both the node key and the form to open, and each node is top-level
            ' and checked.
            NodeAdd(strKey, formDic.Item(strKey), strKey, Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Standard, CheckState.Checked, Nothing, False)
        Next

        ' Created before the If so that it is empty rather than Nothing when NiwaritokureiKbn is
        ' set; the AddRange call below relies on this.
        kanpuDic = New Dictionary(Of String, String)
        If Not Me.m_CommonDS.ShzBaseData.T_ShzBase(0).NiwaritokureiKbn Then
            ' The refund statement group is built only without NiwaritokureiKbn. It is a parent
            ' node keyed "Kanpu" with no form and an indeterminate check state, and these two
            ' entries become its children.
            kanpuDic.Add("frmShzKanpuMeisai", "表面")
            kanpuDic.Add("frmShzKanpuMeisaiHojin", "裏面")
            '消費税の還付申告に関する明細書
            NodeAdd("Kanpu", "消費税の還付申告に関する明細書", String.Empty, Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Default, CheckState.Indeterminate, Nothing, False)
            For Each strKey In kanpuDic.Keys
                NodeAdd(strKey, kanpuDic.Item(strKey), strKey, Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Standard, CheckState.Checked, "Kanpu", True)
            Next
        End If

        ' Runs only after every node exists. CheckTreeNode then receives the keys of all form
        ' nodes, without the "Kanpu" parent.
        CreateInstance()
        treBase.ExpandAll()

        listForm = formDic.Keys.ToList()
        listForm.AddRange(kanpuDic.Keys)
        ShzUICommon.CheckTreeNode(treBase, listForm)
    End Sub
#End Region

#Region "器画面送信"

    Private Sub KijunkikanKazeiuriageTenki()

        Dim row As ShzVR051ShinkokushoIppanData.T_ShzVR051ShinkokushoIppanRow
        row = Me.m_CommonDS.ShzVR051ShinkokushoIppan.T_ShzVR051ShinkokushoIppan(0)

        ' Filled only when the column is null, so a saved value is never overwritten. The
        ' GetKazeiUriage amount is divided by 1000 and passed to Math.ToHalfAjust with 0 digits;
        ' for example, 12,345,678 becomes 12345.678 before that call. DBNull is stored unchanged.
        If row.IsKijunkikanKazeiuriageNull Then
            Dim KazeiUriage As Object = Me.GetKazeiUriage()
            row.NKijunkikanKazeiuriage = If(KazeiUriage IsNot DBNull.Value, _
                Math.ToHalfAjust(CType(KazeiUriage, Decimal) / 1000, 0), KazeiUriage)
        End If

    End Sub

#End Region

#Region "DB操作処理"

    Private Sub GetDBPageData()
        Dim Gw As New ShzVR051HonsokuInputHojinBusinessLogicGW

        ' Replaces the whole shared dataset. The general bulk calculation then runs over all of
        ' its tables, and the result is merged back with SetDataFromDS.
        Me.m_CommonDS = Gw.GetData(Me.UserContext)

        Dim bizLogic As New ShzHonsokuInputBusinessLogicGW()
        Me.m_CommonDS.SetDataFromDS(bizLogic.CalcIppanAll(Me.UserContext, Me.m_CommonDS.GetAllDataSet()))
    End Sub

    Private Sub SaveDBPageData()
        Dim Gw As New ShzVR051HonsokuInputHojinBusinessLogicGW

        '自動計算
        Call ExecAutoCalcAll()
        ' Recalculation comes first, so the stored data matches what the screen showed.
        Gw.SetData(Me.UserContext, Me.m_CommonDS)

    End Sub

#End Region

#Region "SupportMethods"

    Private Function IsValidPageData(ByVal isPreview As Boolean) As Boolean
        ' Returns False when base validation fails, when the current tree page's PageClose returns
        ' True, or when IsVR051HonsokuCloseCheck returns True. AndAlso keeps the cast from running
        ' on a page of another type.
        If Not MyBase.Validate() Then
            Return False
        End If
        If TypeOf MyBase.CurrentPage Is frmShzTreePageBase AndAlso _
            CType(CurrentPage, frmShzTreePageBase).PageClose() = True Then
            Return False
        End If
        If Me.IsVR051HonsokuCloseCheck(isPreview) = True Then
            Return False
        End If
        Return True
    End Function

    Private Sub PreviewReport()
        ' One snapshot of all tables is shared by every report in the list.
        Dim DS As System.Data.DataSet = Me.m_CommonDS.GetAllDataSet()

        Dim reportDataInfo As New ShzReportDataHolderData()

        ' The submission date parts are left blank for the preview.
        reportDataInfo.TeishutsuDate = String.Empty
        reportDataInfo.TeishutsuEra = String.Empty
        reportDataInfo.TeishutsuYear = String.Empty
        reportDataInfo.TeishutsuMonth = String.Empty
        reportDataInfo.TeishutsuDay = String.Empty
        ' Passes "0" together with the CheckOutputHojinNumber result; the simplified-method screen
        ' passes "2" here.
        reportDataInfo.MyNumber = ShzUICommon.GetOutputMyNumber(Me.UserContext, "0", DS.Tables("M_CmmKomonsakiInfo"), _
                                                                ShzUICommon.CheckOutputHojinNumber(DS))
        reportDataInfo.PrintKbn = False

        Dim ReportList As New List(Of String)
        ReportList.Add("ShzVR051ShinkokushoIppanOutputEdit")
        ReportList.Add("Shz10PerKazeihyojunOutputEdit")

        ' The report list follows the tree's branches but in its own order. The two refund
        ' statement reports are added only without NiwaritokureiKbn, just as their tree nodes are.
        If Not Me.m_CommonDS.ShzBaseData.T_ShzBase(0).NiwaritokureiKbn Then
            If Me.m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("0") Then
                ReportList.Add("ShzVR030Fuhyo13IppanOutputEdit")
                ReportList.Add("ShzVR051Fuhyo23IppanOutputEdit")
            ElseIf Me.m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("1") Then
                ReportList.Add("Shz10PerFuhyo11IppanOutputEdit")
                ReportList.Add("Shz10PerFuhyo12IppanOutputEdit")
                ReportList.Add("ShzVR051Fuhyo21IppanOutputEdit")
                ReportList.Add("ShzVR051Fuhyo22IppanOutputEdit")
            End If

            If Me.m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn Then
                ReportList.Add("Shz10PerT05x01xOutputEdit")
            End If
            If Me.m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_2Kbn Then
                ReportList.Add("Shz10PerT05x02xOutputEdit")
            End If

            ReportList.Add("ShzKanpuMeisaiOmoteOutputEdit")
            ReportList.Add("ShzKanpuMeisaiUraOutputEdit")
        Else
            ReportList.Add("ShzVR051Fuhyo6OutputEdit")
        End If


        '帳票情報コレクションに帳票情報を追加する
        Dim outputInfoCollection As New OutputInfoCollection()
        For Each reportName As String In ReportList
            ' Every report gets the same preview print kind, simulation report kind, dataset and
            ' data holder.
            outputInfoCollection.add(Me.UserContext, reportName, PrintSyurui.プレビュー印刷種類, ReportSyurui.シュミレーション, DS, reportDataInfo)
        Next

        Dim reportController As New ReportController(Me)
        ' Sends the output to the screen as a preview; the local references are cleared
        ' afterwards.
        reportController.ReportStart(Me.UserContext, OutputSyurui.画面印刷, PrintSyurui.プレビュー印刷種類, False, outputInfoCollection, False, False)
        reportController = Nothing
        outputInfoCollection = Nothing
        reportDataInfo = Nothing
        DS = Nothing
    End Sub

#End Region

End Class
