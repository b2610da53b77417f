' Drives the tree-based input screen for a simplified-method consumption tax return, with the same
' lock, load, close and F9 sequence as the general-method screen. Loading sets flag columns in
' m_CommonDS before the simplified bulk calculation runs, so the calculation sees them. FormKbn
' decides two things: "0" sets extra flag columns during loading, and "1" adds five
' calculation-table pages to the tree and their reports to the preview. The remaining nodes and
' reports are chosen from NiwaritokureiKbn, FuhyoYoshikiKbn and KeigenTokurei5_1Kbn in the first
' T_ShzBase row.
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.UI
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005

Public Class frmShzVR051KaniInput

#Region "DECLARATION"

    ''' <summary>
    ''' Set when loading throws, so the closing handler skips validation and saving and lets the
    ''' close go ahead.
    ''' </summary>
    Private Property IsFormOpenException As Boolean = False
    ''' <summary>
    ''' True only after RegistExclusion has succeeded; it gates ReleaseExclusion when the form
    ''' closes.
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
            ' with HasExclusion still False.
            RegistExclusion()
            If Me.IsRegistExclusionError Then
                MyBase.CloseMe()
                Exit Sub
            End If
            Me.HasExclusion = True

            ' Must come before SetTreeNode and KijunkikanKazeiuriageTenki, which read rows of the
            ' loaded dataset.
            GetDBPageData()
            'ツリーノードの作成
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

    ''' <summary>
    ''' Handles the Closing event with plain CancelEventArgs; setting e.Cancel keeps the form open.
    ''' </summary>
    Private Sub MyFormClosing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
                                                          Handles Me.Closing
        Try
            ' After a failed load, the handler exits with e.Cancel False, so the Finally block
            ' still releases a lock that was taken.
            If IsFormOpenException = True Then
                Exit Sub
            End If
            If Me.IsRegistExclusionError Then
                Exit Sub
            End If

            ' False marks this as a close rather than a preview. A failed check keeps the form
            ' open without saving.
            If Not IsValidPageData(False) Then
                e.Cancel = True
                Exit Sub
            End If
            SaveDBPageData()

        Catch ex As Exception
            ' An exception while saving cancels the close, so the lock is kept below.
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            e.Cancel = True
        Finally
            ' Reached on every path. The lock is released only when the close goes ahead and the
            ' lock was actually taken.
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
            ' Recalculates before redrawing the current page and previewing, so both use the same
            ' figures.
            Call ExecAutoCalcAll()
            CType(MyBase.CurrentPage, frmShzTreePageBase).ShowData()
            Call PreviewReport()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "DB ACCESS"

    Private Sub GetDBPageData()
        Dim gw As New ShzVR051KaniInputBusinessLogicGW

        ' The loaded dataset is first adjusted by SetKaniKeigenTokurei, UpdateDataForCallFromZai
        ' and UpdateData. Only then does CalcKaniAll run over all tables and get merged back, so
        ' the bulk calculation works on the adjusted flags.
        m_CommonDS = gw.GetData(Me.UserContext)

        '簡易課税特例計算
        SetKaniKeigenTokurei()

        '在庫調整からの呼び出しの場合の表示項目の設定
        UpdateDataForCallFromZai()

        '表示設定
        UpdateData()

        '簡易課税の一括計算
        Dim bizLogic As New ShzKaniInputBusinessLogicGW()
        Me.m_CommonDS.SetDataFromDS(bizLogic.CalcKaniAll(Me.UserContext, Me.m_CommonDS.GetAllDataSet()))
    End Sub

    Private Sub SaveDBPageData()
        Dim gw As New ShzVR051KaniInputBusinessLogicGW

        ' Recalculation runs before storing, so the saved data matches the screen.
        ExecAutoCalcAll()
        gw.SetData(Me.UserContext, Me.m_CommonDS)
    End Sub

#End Region

#Region "SupportMethods"

    ''' <summary>
    ''' 簡易課税の場合かつ在庫調整からの呼び出しの場合の表示項目の設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub UpdateDataForCallFromZai()


        ' Applies only for FormKbn "0". Each assignment sets a flag column on the first row of its
        ' table to True, and none sets one back to False.
        If FormKbn.Equals("0") Then

            '付表４－１、付表４－３
            If Not Me.m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn Then

                ' The 4-1 and 4-3 flags are set only when KeigenTokurei5_1Kbn is off; the 4-2,
                ' return and Fuhyo6 flags below are set either way.
                Me.m_CommonDS.Shz10PerFhyo4_1Kani.T_Shz10PerFhyo4_1Kani(0).Fhyo4_1Kingaku1_1DKbn = True
                Me.m_CommonDS.Shz10PerFhyo4_1Kani.T_Shz10PerFhyo4_1Kani(0).Fhyo4_1Kingaku1_1EKbn = True
                Me.m_CommonDS.ShzVR030Fhyo4_3Kani.T_ShzVR030Fhyo4_3Kani(0).Fhyo4_3Kingaku1_1AKbn = True
                Me.m_CommonDS.ShzVR030Fhyo4_3Kani.T_ShzVR030Fhyo4_3Kani(0).Fhyo4_3Kingaku1_1BKbn = True

            End If

            '付表４－２
            Me.m_CommonDS.Shz10PerFhyo4_2Kani.T_Shz10PerFhyo4_2Kani(0).Fhyo4_2Kingaku1_1CKbn = True

            '消費税申告書（簡易課税用）
            Me.m_CommonDS.ShzVR051ShinkokushoKani.T_ShzVR051ShinkokushoKani(0).KaniKingaku15Kbn = True

            '付表６
            Me.m_CommonDS.ShzVR051Fhyo6.T_ShzVR051Fhyo6x(0).Fhyo6Kingaku1AKbn = True
            Me.m_CommonDS.ShzVR051Fhyo6.T_ShzVR051Fhyo6x(0).Fhyo6Kingaku1BKbn = True

        End If

    End Sub

    ''' <summary>
    ''' データ表示設定処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub UpdateData()
        '付表４－２
        If NullReplace.NInt(Me.m_CommonDS.ShzBaseData.T_ShzBase(0).ShinkokushoYoshikiKbn) >= NullReplace.NInt("6") Then
            '様式平成28年4月以降用の場合表示
            Me.m_CommonDS.Shz10PerFhyo4_2Kani.T_Shz10PerFhyo4_2Kani(0).Fhyo4_2Kingaku1_1CKbn = True
        End If
    End Sub

    ''' <summary>
    ''' ツリーノードの作成
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetTreeNode()
        Dim forms As List(Of String)
        Dim NodeDic As New Dictionary(Of String, String)

        ' FormKbn "1" adds the five calculation-table forms; any other value adds none of them.
        If Me.FormKbn.Equals("1") Then
            NodeDic.Add("frmShzVR060KazeiJigyo", "[事業]課税取引金額計算表")      '事業
            NodeDic.Add("frmShzVR060KazeiNogyo", "[農業]課税取引金額計算表")      '農業
            NodeDic.Add("frmShzVR060KazeiFudosan", "[不動産]課税取引金額計算表")      '不動産
            NodeDic.Add("frmShzVR060KazeiUriage", "課税売上高計算表")        '売上計算表
            NodeDic.Add("frmShzVR060KazeiShiire", "課税仕入高計算表")        '仕入計算表
        End If

        '簡易課税
        If Not Me.m_CommonDS.ShzBaseData.T_ShzBase(0).NiwaritokureiKbn Then
            ' Only the 5_1 flag is consulted here. Unlike the general-method screen, this screen
            ' has no 5_2 table and no refund statement group.
            If Me.m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn Then
                NodeDic.Add("frmShz10PerT05x01x", "課税資産の譲渡等の対価の額の計算表(軽減売上割合を使用する課税期間用)")
            End If

            ''付表タイプによる
            If Me.m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("0") Then
                ' FuhyoYoshikiKbn "0" adds the 5-3 and 4-3 forms, and "1" adds the four 5-x and
                ' 4-x forms. Any other value adds none of them.
                NodeDic.Add("frmShzVR030Fuhyo53", "付表５－３")
                NodeDic.Add("frmShzVR030Fuhyo43", "付表４－３")

            ElseIf Me.m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("1") Then
                NodeDic.Add("frmShz10PerFuhyo52", "付表５－２")
                NodeDic.Add("frmShz10PerFuhyo51", "付表５－１")
                NodeDic.Add("frmShz10PerFuhyo42", "付表４－２")
                NodeDic.Add("frmShz10PerFuhyo41", "付表４－１")
            End If
        Else
            '付表６
            NodeDic.Add("frmShzVR051Fuhyo6", "付表６")
        End If

        ' The return form and the breakdown form are added in every case.
        NodeDic.Add("frmShzVR051ShinkokushoKani", "消費税申告書（簡易課税用）")
        NodeDic.Add("frmShz10PerKazeihyojun", "課税標準額等の内訳書")
        For Each strKey In NodeDic.Keys
            ' Each form name is both the node key and the form to open, and each node is top-level
            ' and checked.
            NodeAdd(strKey, NodeDic.Item(strKey), strKey, Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Standard, CheckState.Checked, Nothing, False)
        Next
        ' Runs only after every node exists. CheckTreeNode then receives every node key, including
        ' the FormKbn "1" tables.
        CreateInstance()
        '全ノードを一括開く
        treBase.ExpandAll()
        forms = NodeDic.Keys.ToList()
        ShzUICommon.CheckTreeNode(treBase, forms)
    End Sub

    ''' <summary>
    ''' 器画面送信（課税売上期間集計）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub KijunkikanKazeiuriageTenki()

        Dim row As ShzVR051ShinkokushoKaniData.T_ShzVR051ShinkokushoKaniRow
        row = Me.m_CommonDS.ShzVR051ShinkokushoKani.T_ShzVR051ShinkokushoKani(0)

        ' Filled only when the column is null, so a saved value is kept. Unlike the general-method
        ' screen, the amount is stored as returned, without division by 1000, and DBNull is stored
        ' as it is.
        If row.IsKaniKingaku16Null Then

            Dim KazeiUriage As Object = Me.GetKazeiUriage()
            row.NKaniKingaku16 = KazeiUriage

        End If

    End Sub


    ''' <summary>
    ''' データ整合性チェック
    ''' </summary>
    ''' <remarks></remarks>
    Private Function IsValidPageData(ByVal isPreview As Boolean) As Boolean
        ' Returns False when base validation fails, when the current tree page's PageClose returns
        ' True, or when IsVR051KaniCloseCheck returns True. AndAlso guards the cast.
        If Not MyBase.Validate() Then
            Return False
        End If
        If TypeOf MyBase.CurrentPage Is frmShzTreePageBase AndAlso _
            CType(CurrentPage, frmShzTreePageBase).PageClose() = True Then
            Return False
        End If
        If Me.IsVR051KaniCloseCheck(isPreview) = True Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' 帳票プレビュー
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub PreviewReport()
        ' One snapshot of all tables is shared by every report in the list.
        Dim DS As System.Data.DataSet = Me.m_CommonDS.GetAllDataSet()

        Dim reportDataInfo As New ShzReportDataHolderData()

        reportDataInfo.TeishutsuDate = String.Empty
        reportDataInfo.TeishutsuEra = String.Empty
        reportDataInfo.TeishutsuYear = String.Empty
        reportDataInfo.TeishutsuMonth = String.Empty
        reportDataInfo.TeishutsuDay = String.Empty
        ' Passes "2", where the general-method screen passes "0", together with the
        ' CheckOutputHojinNumber result.
        reportDataInfo.MyNumber = ShzUICommon.GetOutputMyNumber(Me.UserContext, "2", DS.Tables("M_CmmKomonsakiInfo"), _
                                                                ShzUICommon.CheckOutputHojinNumber(DS))
        reportDataInfo.PrintKbn = False

        Dim ReportList As New List(Of String)
        ReportList.Add("ShzVR051ShinkokushoKaniOutputEdit")
        ReportList.Add("Shz10PerKazeihyojunOutputEdit")

        '簡易課税
        If Not Me.m_CommonDS.ShzBaseData.T_ShzBase(0).NiwaritokureiKbn Then

            ' FuhyoYoshikiKbn "0" adds three reports and "1" adds six; any other value adds none.
            ' With NiwaritokureiKbn set, only the Fuhyo6 report is added.
            If Me.m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("0") Then
                ReportList.Add("ShzVR030Fuhyo43KaniOutputEdit")
                ReportList.Add("ShzVR030Fuhyo531KaniOutputEdit")
                ReportList.Add("ShzVR030Fuhyo532KaniOutputEdit")

            ElseIf Me.m_CommonDS.ShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn.Equals("1") Then
                ReportList.Add("Shz10PerFuhyo41KaniOutputEdit")
                ReportList.Add("Shz10PerFuhyo42KaniOutputEdit")
                ReportList.Add("Shz10PerFuhyo511KaniOutputEdit")
                ReportList.Add("Shz10PerFuhyo512KaniOutputEdit")
                ReportList.Add("Shz10PerFuhyo521KaniOutputEdit")
                ReportList.Add("Shz10PerFuhyo522KaniOutputEdit")

            End If
        Else
            ReportList.Add("ShzVR051Fuhyo6OutputEdit")
        End If

        ' The calculation-table reports are added only for FormKbn "1", matching the tree.
        If Me.FormKbn.Equals("1") Then
            ReportList.Add("ShzVR060KazeiJigyoOutputEdit")
            ReportList.Add("ShzVR060KazeiNogyoOutputEdit")
            ReportList.Add("ShzVR060KazeiFudosanOutputEdit")
            ReportList.Add("ShzVR060KazeiUriageOutputEdit")
            ReportList.Add("ShzVR060KazeiShiireOutputEdit")
        End If

        ' Checked after the FormKbn tables, so when the T05x01x report is added it is last in the
        ' list.
        If Not Me.m_CommonDS.ShzBaseData.T_ShzBase(0).NiwaritokureiKbn Then
            If Me.m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn Then
                ReportList.Add("Shz10PerT05x01xOutputEdit")
            End If
        End If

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
