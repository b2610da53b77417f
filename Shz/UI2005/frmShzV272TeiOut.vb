' Loads a consumption tax return, works out which reports may be printed, and prints them. Load
' reads the data once, copies the few values the form needs into fields, and fills the report list
' through SetGroupList, plus CreateReportList when the individual/corporate flag is False. The
' first Activated shows a sales-threshold confirmation and then disposes the loaded data, so every
' later step relies only on the copied fields. SetGroupList runs again whenever the direct-print
' option changes. F9 reloads and recalculates the data, then turns each row of ReportListSheet
' into a print instruction.
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005

Public Class frmShzV272TeiOut

    ''' <summary>
    ''' Set in Load and disposed and set to Nothing on the first Activated; after that only the
    ''' values copied from it into the fields below are available.
    ''' </summary>
    Private m_ResultData As ShzV272TeiOutResultData

    ''' <summary>課税取引区分</summary>
    Private m_KazeiKbn As String

    ''' <summary>法人個人区分</summary>
    Private m_HojinKojinKbn As Boolean

    ''' <summary>付表様式区分（旧様式、一括計算用）</summary>
    Private m_FuhyoYoshikiKbn As String

    ''' <summary>一般税額の合計金額</summary>
    Private m_IppanKingaku8 As Decimal

    ''' <summary>特定課税仕入れ区分</summary>
    Private m_TokuKazeiShiireKbn As Boolean

    ''' <summary>起動時チェックフラグ</summary>
    Private m_IsLoadCheckFlg As Boolean = False

    ''' <summary>
    '''画面ロード処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmShzV272TeiOut_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any failure here, including an empty result table read at index 0, goes to the Catch,
        ' which shows an error and closes the form.
        Try

            'データを取得する
            m_ResultData = New ShzV272TeiOutBusinessLogicGW().GetData(Me.UserContext)
            ' Only the first row of each table is read; these copies must be taken now because the
            ' result data is disposed on first activation.
            m_KazeiKbn = m_ResultData.ShzKomonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn
            m_HojinKojinKbn = m_ResultData.ShzKomonsakiInfo.M_CmmKomonsakiInfo(0).HojinKojinKbn
            m_FuhyoYoshikiKbn = m_ResultData.ShzBase.T_ShzBase(0).FuhyoYoshikiKbn
            m_IppanKingaku8 = m_ResultData.ShzV272ShinkokushoIppan.T_ShzV272ShinkokushoIppan(0).IppanKingaku8
            m_TokuKazeiShiireKbn = m_ResultData.ShzBase.T_ShzBase(0).TokuKazeiShiireKbn

            '印刷種類を設定
            Call SetGroupList()

            ' For a False flag the Teishutsu and Etc1 columns are shown and CreateReportList is
            ' called; it reads the rows bound to ReportListSheet, so it follows SetGroupList.
            If m_HojinKojinKbn = False Then
                Me.TeishutsuCaption = "ＯＣＲ"
                Me.TeishutsuVisible = True
                Me.Etc1Caption = "提出用"
                Me.Etc1Visible = True
                Call CreateReportList()
            End If

            '法人個人区分が「法人」の場合
            If m_HojinKojinKbn = True AndAlso #1/1/2016# <= Me.UserContext.Komonsaki.FromJigyoNendo Then
                'マイナンバー出力あり
                IsMyNumberKbn = True
                ' A False ParentKbn, with null treated as False by NBool, disables the My Number
                ' panel and forces the not-output option.
                If NullReplace.NBool(m_ResultData.ShzKomonsakiInfo.M_CmmKomonsakiInfo(0).ParentKbn) = False Then
                    pnlMyNumber.Enabled = False
                    optNotOutput.Checked = True
                End If
            Else
                'マイナンバー出力なし
                IsMyNumberKbn = False
                ' When the flag is False or the fiscal year starts before 2016-01-01, My Number
                ' output is always off.
                optNotOutput.Checked = True

            End If

            '現在の元号情報を取得
            Dim jpera As JapaneseEra = New DateUtil().ToJapaneseEra(Date.Now)
            '各コントロールにセット
            txtTeishutsuDate.cmbEra.Text = jpera.Era
            txtTeishutsuDate.cmbYear.Text = jpera.Year.ToString()
            ' The handler is attached only at the end of Load, so option changes made above cannot
            ' rerun SetGroupList while loading.
            AddHandler optDirectPrint.CheckedChanged, AddressOf Me.optDirectPrint_CheckedChanged

        Catch ex As Exception
            ' Closing here means Activated-time work is not reached through a normal load.
            UIUtil.ShowErrorMessage("画面をロードする時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            '自画面を閉じる
            Me.CloseMe()
        End Try
    End Sub

    ''' <summary>
    '''画面→アクティブイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmShzV272TeiOut_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        'Load時に実行する
        Try
            'Loadチェック
            If Not m_IsLoadCheckFlg Then
                'チェックフラグ設定
                m_IsLoadCheckFlg = True

                '売上高が一千万以下ならメッセージを出す
                If ShowKazeiUriageDakaMessage() = Windows.Forms.DialogResult.No Then
                    '自画面を閉じる
                    Me.Close()
                End If

                'テンプレートデータ破棄と参照を削除
                m_ResultData.Dispose()
                ' The guard flag makes this block run once per form instance; the data is disposed
                ' even when the user answered No and Close was requested.
                m_ResultData = Nothing

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    '''マイナンバー出力無で直接出力を選択した時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub optDirectPrint_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The office-copy column is shown only when direct print is off, and the report list is
        ' rebuilt because SetGroupList drops the attached schedules under direct print.
        Try
            '直接選択時のの処理
            If optDirectPrint.Checked = False Then
                Me.JimushoHikaeVisible = True
            ElseIf optDirectPrint.Checked = True Then
                Me.JimushoHikaeVisible = False
            End If

            '印刷種類を設定
            Call SetGroupList()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    '''F9キーイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmShzV272TeiOut_F9KeyDown() Handles MyBase.F9KeyDown

        ' Every step of printing is inside this Try, so any error stops the whole print and only
        ' shows a message.
        Try

            '入力チェック
            Me.Validate()

            ' レポート保持クラスを生成
            Dim _ReportDataHolder As New ShzReportDataHolderData

            '日付を取得、設定
            _ReportDataHolder = ShzUICommon.GetOutputTeishutsuDate(txtTeishutsuDate)

            'リロード
            Dim resultData As ShzV272TeiOutResultData
            ' A fresh copy is loaded because m_ResultData no longer exists once the form has been
            ' activated.
            resultData = New ShzV272TeiOutBusinessLogicGW().GetData(Me.UserContext)

            'データを再計算
            Dim ds As DataSet
            ' For any code other than "0", "1" or "2", ds stays Nothing and the ds.Tables access
            ' below throws into the Catch.
            If m_KazeiKbn.Equals("0") OrElse m_KazeiKbn.Equals("2") Then
                ds = New ShzHonsokuInputBusinessLogicGW().CalcIppanAll(MyBase.UserContext, resultData.GetAllDataSet)
            ElseIf m_KazeiKbn.Equals("1") Then
                ds = New ShzKaniInputBusinessLogicGW().CalcKaniAll(MyBase.UserContext, resultData.GetAllDataSet)
            End If

            'マイナンバーを取得、設定
            Dim isMyNumber As String
            ' Maps the options to "0" for not output, "1" for output and "2" when neither of those
            ' two is checked.
            If optNotOutput.Checked = True Then
                isMyNumber = "0"
            ElseIf optOutput.Checked = True Then
                isMyNumber = "1"
            Else
                isMyNumber = "2"
            End If

            'マイナンバー以外を取得、設定
            _ReportDataHolder.MyNumber = ShzUICommon.GetOutputMyNumber(MyBase.UserContext, isMyNumber, ds.Tables("M_CmmKomonsakiInfo"), ShzUICommon.CheckOutputHojinNumber(ds))

            ' PrintKbn is True only while optKomokuPrint1 is checked.
            _ReportDataHolder.PrintKbn = optKomokuPrint1.Checked

            Dim _ReportList As New PrintShijiDataInfo

            ' Column 0 of each sheet row gives the report name; all rows share the same
            ' recalculated ds and the same holder.
            For index As Integer = 0 To ReportListSheet.MaxRows - 1
                '印刷指示に追加する
                _ReportList.Add(NullReplace.NStr(ReportListSheet(0, index).Value), ds, _ReportDataHolder)
            Next index

            '印刷指示集を渡す
            MyBase.ReportStartCallingAuto(_ReportList)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    '''F12キーイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmShzV272TeiOut_F12KeyDown() Handles MyBase.F12KeyDown
        ' Closes only this form; SF12 below closes every form through FormController.
        Try
            '自画面を閉じる
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    '''SF12キーイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmShzV272TeiOut_SF12KeyDown() Handles MyBase.SF12KeyDown
        Try

            '全画面を閉じる
            FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#Region "印刷種類設定処理"

    ''' <summary>
    '''印刷種類選択処理
    ''' </summary>
    Private Sub SetGroupList()

        ' Example: code "0", style "1", direct print off, flag False, IppanKingaku8 = 0 gives
        ' ShzV272ShinI, ShzV272Fh1 and ShzV272Fh22, plus ShzV272TokuKazei when that flag is True.
        Dim showReportList As New List(Of String)

        ' Code "1" adds ShzV272ShinK first, and adds its schedules only when direct print is off.
        If m_KazeiKbn.Equals("1") Then
            showReportList.Add("ShzV272ShinK")

            If optDirectPrint.Checked = False Then
                ' Only style "0" or "1" adds schedules; any other style value adds none.
                If m_FuhyoYoshikiKbn.Equals("0") Then
                    showReportList.Add("Shz6ShuFh5")
                ElseIf m_FuhyoYoshikiKbn.Equals("1") Then
                    showReportList.Add("Shz6ShuFh4")
                    showReportList.Add("Shz6ShuFh52P1")
                    showReportList.Add("Shz6ShuFh52P2")
                End If

                ' The extra report needs a True flag and "1" as the first GeneralData element; the
                ' CType assumes DataHolder is a GeneralDataHolder.
                If m_HojinKojinKbn AndAlso "1".Equals(CType(DataHolder, GeneralDataHolder).GeneralData(0)) Then
                    If m_FuhyoYoshikiKbn.Equals("0") Then
                        showReportList.Add("ShzV272Koj")
                    ElseIf m_FuhyoYoshikiKbn.Equals("1") Then
                        showReportList.Add("Shz8PerKoj")
                    End If

                End If
            End If

        ElseIf m_KazeiKbn.Equals("0") OrElse m_KazeiKbn.Equals("2") Then
            ' Codes "0" and "2" share one list; the ShzV272TokuKazei report is added whether or
            ' not direct print is on.
            showReportList.Add("ShzV272ShinI")

            If m_TokuKazeiShiireKbn = True Then
                showReportList.Add("ShzV272TokuKazei")
            End If

            If optDirectPrint.Checked = False Then
                If m_FuhyoYoshikiKbn.Equals("0") Then
                    showReportList.Add("ShzV272Fh2")
                ElseIf m_FuhyoYoshikiKbn.Equals("1") Then
                    showReportList.Add("ShzV272Fh1")
                    showReportList.Add("ShzV272Fh22")
                End If

                If m_HojinKojinKbn AndAlso "1".Equals(CType(DataHolder, GeneralDataHolder).GeneralData(0)) Then
                    If m_FuhyoYoshikiKbn.Equals("0") Then
                        showReportList.Add("ShzV272Koj")
                    ElseIf m_FuhyoYoshikiKbn.Equals("1") Then
                        showReportList.Add("Shz8PerKoj")
                    End If
                End If

                '一般課税の場合、簡付がある場合
                If 1 <= m_IppanKingaku8 Then
                    ' Added only when IppanKingaku8 is at least 1, so 0.5 or any negative amount
                    ' leaves these two out.
                    showReportList.Add("ShzKanpuOmote")
                    showReportList.Add("ShzKanpuUra")
                End If
            End If
        End If
        'SQL文から印刷種類選択処理
        GetReportList(showReportList.ToArray)

    End Sub

    ''' <summary>
    '''印刷種類選択処理
    ''' </summary>
    Private Sub CreateReportList()
        ' Builds one manual setting for each row in the list view; an empty view gives an empty
        ' array.
        Dim formName As String
        Dim teishutsuUse As Boolean


        ' リスト
        Dim _list As DataView = DirectCast(ReportListSheet.DataSource, DataView)

        ' Sized to the view count so that each row index maps to one array slot.
        Dim _PrintShijiSettingSet(_list.Count - 1) As PrintShijiManualSettingInfo

        For row As Integer = 0 To _list.Count - 1
            Dim itm As DataRowView = _list(row)
            formName = NullReplace.NStr(itm(0))
            ' Read before column 5 may be cleared below, so Etc1Use still follows the row's
            ' original value.
            teishutsuUse = NullReplace.NBool(itm(5))

            _PrintShijiSettingSet(row) = New PrintShijiManualSettingInfo()
            _PrintShijiSettingSet(row).ClassNameOmote = formName
            _PrintShijiSettingSet(row).FormName = NullReplace.NStr(itm(4))
            _PrintShijiSettingSet(row).GroupCode = NullReplace.NStr(itm(3))
            ' Only these three class names keep their Teishutsu setting; every other row has
            ' column 5 cleared to DBNull and TeishutsuUse set to False.
            If (formName.Equals("ShzV272ShinkokushoIppanOutputEdit") = False AndAlso _
                formName.Equals("ShzV272ShinkokushoKaniOutputEdit") = False AndAlso _
                formName.Equals("ShzV272TokuKazeiShiireOutputEdit") = False) Then
                itm(5) = System.DBNull.Value
                _PrintShijiSettingSet(row).TeishutsuUse = False
            Else
                _PrintShijiSettingSet(row).TeishutsuUse = teishutsuUse
            End If
            _PrintShijiSettingSet(row).JumenUse = NullReplace.NBool(itm(6))

            If teishutsuUse Then
                If itm(7) Is System.DBNull.Value Then
                    ' An empty column 7 is set to 1 for rows whose original Teishutsu value was
                    ' True.
                    itm(7) = 1
                End If
                _PrintShijiSettingSet(row).Etc1Use = True
            Else
                _PrintShijiSettingSet(row).Etc1Use = False
            End If

            _PrintShijiSettingSet(row).Etc2Use = NullReplace.NBool(itm(8))
            _PrintShijiSettingSet(row).HikaeUse = NullReplace.NBool(itm(9))
            _PrintShijiSettingSet(row).JimushoHikaeUse = NullReplace.NBool(itm(10))
            ' Every row is marked as not ActiveReports before the array is passed to GetReportList
            ' with False.
            _PrintShijiSettingSet(row).IsActiveReports = False
        Next

        'SQL文から印刷種類選択処理
        GetReportList(_PrintShijiSettingSet, False)

    End Sub

#End Region

#Region "売上高計算メッセージ"

    ''' <summary>
    ''' 売上高計算メッセージ
    ''' </summary>
    ''' <returns>売上高／一千万未満判定</returns>
    ''' <remarks></remarks>
    Private Function ShowKazeiUriageDakaMessage() As Windows.Forms.DialogResult

        ' General: the stored value is multiplied by 1000, so 9,500 gives 9,500,000 and prompts.
        ' Simplified: above 50,000,000 prompts Chk2, at or below 10,000,000 prompts Chk1.
        ' Otherwise the function returns the default DialogResult.None, so Activated does not
        ' close the form.
        If m_KazeiKbn.Equals("0") OrElse m_KazeiKbn.Equals("2") Then
            ' 一般
            If (m_ResultData.ShzV272ShinkokushoIppan.T_ShzV272ShinkokushoIppan(0).KijunkikanKazeiuriage * 1000) <= 10000000 Then
                ' 売上高が一千万以下
                Return ShzUICommon.ShowConfirmMessage(Me, "Shz_Con_K_Uriage_Chk1", "", "")
            End If
        ElseIf m_KazeiKbn.Equals("1") Then
            ' 簡易
            If 50000000 < m_ResultData.Shz6ShuShinkokushoKani.T_Shz6ShuShinkokushoKani(0).KaniKingaku16 Then
                ' 課税売上高が五千万超
                Return ShzUICommon.ShowConfirmMessage(Me, "Shz_Con_K_Uriage_Chk2", "", "")
            ElseIf m_ResultData.Shz6ShuShinkokushoKani.T_Shz6ShuShinkokushoKani(0).KaniKingaku16 <= 10000000 Then
                ' 課税売上高が一千万以下
                Return ShzUICommon.ShowConfirmMessage(Me, "Shz_Con_K_Uriage_Chk1", "", "")
            End If
        End If

    End Function

#End Region

End Class
