' Lets the user choose which edition of the consumption-tax return form and its attached schedules
' to use for the current client's fiscal period, and saves that choice. On load it registers an
' exclusive lock, fetches the form data through a gateway, records the codes as they were before
' editing, and fills the combo while hiding the editions that the period's dates rule out.
' Changing the combo selection enables, disables or forces the dependent option groups and
' relabels the schedule options. On closing, the options are written back to the row and saved,
' and the before and after codes are passed to a style conversion. The two error flags let Closing
' skip saving when locking or loading failed.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI.FormController
Imports Jalnorex.Ixvorio.Framework.UI.UIUtil
Imports Jalnorex.Ixvorio.Shz.Data2005

Public Class frmShzV272YoshikiSelect

#Region "Private変数"
    ''選択画面データ
    Private dataResultDs As ShzV272YoshikiSelectResultData

    ''排他パラメータ
    Private exParam As ExclusionResultData.ExclusionParameters
    ''' <summary>
    ''' Set when the lock cannot be taken; Closing then neither saves nor releases, because no lock
    ''' of this form's was registered.
    ''' </summary>
    Private isExclusionError As Boolean = False
    ''' <summary>
    ''' Set when Load throws; Closing then skips saving, but its Finally block still releases the
    ''' lock and disposes the data.
    ''' </summary>
    Private isLoadError As Boolean = False

    ''課税区分
    Private kazeiKbn As String

    ''更新前申告書様式区分
    Private beforeShinkokushoYoshikiKbn As String
    ''更新前付表様式区分
    Private beforeFuhyoYoshikiKbn As String
    ''更新前特定課税仕入区分
    Private beforeTokuKazeiShiireKbn As String

#End Region


#Region "コンボ選択インデックス番号"
    ''' <summary>
    ''' Positions of the items in cboShinkokushoYoshikiKbn, newest edition first; the stored code of
    ''' an item is 3 minus its index (H27_10 holds "3", H9 holds "0").
    ''' </summary>
    Private Enum ShinkokuYoshikiIndex
        H27_10 = 0
        H27_4 = 1
        H26 = 2
        H9 = 3
    End Enum
#End Region

#Region "画面ロード"
    Private Sub frmShzV272YoshikiSelect_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            '排他制御
            RegistExclusion()

            ' Loading is stopped before any data is fetched; Closing sees the flag and does no
            ' save and no release.
            If isExclusionError Then
                CloseMe()
                Return
            End If

            ''選択画面データ取得
            dataResultDs = New Ui.ServiceGateway2005.ShzV272YoshikiSelectBusinessLogicGW().GetData(UserContext)

            ' Only row 0 of each table is read, so the gateway result is expected to contain at
            ' least one client row and one base row.
            kazeiKbn = dataResultDs.ShzKomonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn
            beforeShinkokushoYoshikiKbn = dataResultDs.ShzBase.T_ShzBase(0).ShinkokushoYoshikiKbn
            beforeFuhyoYoshikiKbn = dataResultDs.ShzBase.T_ShzBase(0).FuhyoYoshikiKbn
            ' The Boolean flag is turned into "1" or "0" so that it is passed to ConvertStyleV272
            ' in the same string form as the other codes.
            beforeTokuKazeiShiireKbn = If(dataResultDs.ShzBase.T_ShzBase(0).TokuKazeiShiireKbn, "1", "0")

            ' 申告書の様式設定を表示
            ShowYoushikiSelectData()

            lblShinkokushoYoshikiKbn.TabStop = False
            ' The link label is first removed from the tab stops; then focus moves to the next tab
            ' stop after the combo, searching forward and wrapping around.
            Me.SelectNextControl(cboShinkokushoYoshikiKbn, True, True, True, True)
        Catch ex As Exception
            ' Marks the load as failed so that the close triggered by CloseMe does not save partly
            ' loaded data.
            isLoadError = True
            ShowErrorMessage("画面をロードする時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            CloseMe()
        End Try
    End Sub
#End Region

#Region "フォームクロージング"
    Private Sub frmShzV272YoshikiSelect_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            ' A Return here still runs the Finally block below.
            If isExclusionError OrElse isLoadError Then Return

            ''データ値の設定
            SetYoushikiSelectData()

            ' The values chosen on screen are first copied into the row by SetYoushikiSelectData
            ' and then persisted; only after that are the codes read back as the "after" state.
            Call New Ui.ServiceGateway2005.ShzV272YoshikiSelectBusinessLogicGW().SetData(UserContext, dataResultDs)

            ''様式切替処理
            Dim afterShinkokushoYoshikiKbn As String = dataResultDs.ShzBase.T_ShzBase(0).ShinkokushoYoshikiKbn
            Dim afterFuhyoYoshikiKbn As String = dataResultDs.ShzBase.T_ShzBase(0).FuhyoYoshikiKbn
            Dim afterTokuKazeiShiireKbn As String = If(dataResultDs.ShzBase.T_ShzBase(0).TokuKazeiShiireKbn, "1", "0")

            ' Receives each before/after pair, so the conversion can compare the codes read at
            ' load with those read after saving.
            Call New Ui.ServiceGateway2005.ShzOutputStyleConvertLogicGW().ConvertStyleV272(UserContext, kazeiKbn, beforeShinkokushoYoshikiKbn, afterShinkokushoYoshikiKbn, beforeFuhyoYoshikiKbn, afterFuhyoYoshikiKbn, beforeTokuKazeiShiireKbn, afterTokuKazeiShiireKbn)

        Catch ex As Exception
            ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            e.Cancel = True
        Finally
            ' 排他制御
            ' A cancelled close keeps the lock and the data for the form that stays open.
            If Not isExclusionError AndAlso Not e.Cancel Then ReleaseExclusion()

            ' The dataset may already be Nothing if Load failed before GetData returned.
            If dataResultDs IsNot Nothing AndAlso Not e.Cancel Then
                dataResultDs.Dispose()
                dataResultDs = Nothing
            End If
        End Try
    End Sub
#End Region

#Region "様式選択用コンボボックスの選択インデックスが変更された場合の処理"
    Private Sub cboShinkokushoYoshikiKbn_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboShinkokushoYoshikiKbn.SelectedIndexChanged
        Try
            ' Each case sets the enabled state and the forced option values that
            ' ShowYoushikiSelectData later reads to decide which saved values to restore.
            Select Case cboShinkokushoYoshikiKbn.SelectedIndex

                ' The H9 edition has no schedule choice, so the schedule panel is hidden; the
                ' refund-form group is enabled only here.
                Case ShinkokuYoshikiIndex.H9
                    pnlFuhyoYoshiki.Visible = False
                    lblYoshikiKbnChuki.Visible = False
                    lblShinkokushoYoshiki.Visible = True
                    gpbKanpuYoshikiSelect.Enabled = True
                    gpbTokuKazeiShiireKbn.Enabled = False
                    optTokuKazeiShiireKbn0.Checked = True

                ' For H26, H27_4 and H27_10 the refund-form group is locked to option 1 and the
                ' specified-purchase flag is reset, except where H27_10 allows it.
                Case ShinkokuYoshikiIndex.H26
                    pnlFuhyoYoshiki.Visible = True
                    lblYoshikiKbnChuki.Visible = False
                    lblShinkokushoYoshiki.Visible = False
                    gpbTokuKazeiShiireKbn.Enabled = False
                    optTokuKazeiShiireKbn0.Checked = True
                    gpbKanpuYoshikiSelect.Enabled = False
                    optKanpuYoshikiKbn1.Checked = True
                    ' Only the simplified-taxation code "1" gets the schedule 4/5 wording; any
                    ' other code gets the general schedule 1/2 wording.
                    If kazeiKbn.Equals("1") Then
                        ' 簡易課税の場合
                        optFuhyoYoshikiKbn0.Text = "消費税申告書(簡易課税用)､付表5"
                        optFuhyoYoshikiKbn1.Text = "消費税申告書(簡易課税用)､付表4､付表5-(2)"
                    Else
                        optFuhyoYoshikiKbn0.Text = "消費税申告書(一般用)､付表2"
                        optFuhyoYoshikiKbn1.Text = "消費税申告書(一般用)､付表1､付表2-(2)"
                    End If
                    lblFuhyoYoshiki1.Text = "（平成26年4月1日以後に終了する課税期間で、経過措置対象課税資産の譲渡等を含まない場合に使用）"
                    lblFuhyoYoshiki2.Text = "（平成26年4月1日以後に終了する課税期間で、経過措置対象課税資産の譲渡等を含む場合に使用）"

                Case ShinkokuYoshikiIndex.H27_4
                    pnlFuhyoYoshiki.Visible = True
                    ' The explanatory note is shown only for non-simplified taxation under the
                    ' H27_4 edition.
                    If kazeiKbn.Equals("1") Then
                        ' 簡易課税の場合
                        lblYoshikiKbnChuki.Visible = False
                    Else
                        lblYoshikiKbnChuki.Visible = True
                    End If
                    lblShinkokushoYoshiki.Visible = False
                    gpbTokuKazeiShiireKbn.Enabled = False
                    optTokuKazeiShiireKbn0.Checked = True
                    gpbKanpuYoshikiSelect.Enabled = False
                    optKanpuYoshikiKbn1.Checked = True
                    If kazeiKbn.Equals("1") Then
                        ' 簡易課税の場合
                        optFuhyoYoshikiKbn0.Text = "消費税申告書(簡易課税用)､付表5"
                        optFuhyoYoshikiKbn1.Text = "消費税申告書(簡易課税用)､付表4､付表5-(2)"
                    Else
                        optFuhyoYoshikiKbn0.Text = "消費税申告書(一般用)､付表2"
                        optFuhyoYoshikiKbn1.Text = "消費税申告書(一般用)､付表1､付表2-(2)"
                    End If
                    lblFuhyoYoshiki1.Text = "（平成27年4月1日以後に開始する課税期間で、経過措置対象課税資産の譲渡等を含まない場合に使用）"
                    lblFuhyoYoshiki2.Text = "（平成27年4月1日以後に開始する課税期間で、経過措置対象課税資産の譲渡等を含む場合に使用）"

                Case ShinkokuYoshikiIndex.H27_10
                    pnlFuhyoYoshiki.Visible = True
                    lblYoshikiKbnChuki.Visible = False
                    lblShinkokushoYoshiki.Visible = False
                    ' The specified-taxable-purchase choice is offered only under H27_10 with code
                    ' "0" or "2"; for any other code it is disabled and forced off.
                    If kazeiKbn.Equals("2") OrElse kazeiKbn.Equals("0") Then
                        ' 一般課税または個別対応の場合 
                        gpbTokuKazeiShiireKbn.Enabled = True
                    Else
                        gpbTokuKazeiShiireKbn.Enabled = False
                        optTokuKazeiShiireKbn0.Checked = True
                    End If
                    gpbKanpuYoshikiSelect.Enabled = False
                    optKanpuYoshikiKbn1.Checked = True
                    ' Under H27_10 the simplified layout also uses a later start date in its
                    ' notes, matching the 2015/12/31 and 2016/01/01 limits used by
                    ' ShowYoushikiSelectData for code "1".
                    If kazeiKbn.Equals("1") Then
                        ' 簡易課税の場合
                        optFuhyoYoshikiKbn0.Text = "消費税申告書(簡易課税用)､付表5"
                        optFuhyoYoshikiKbn1.Text = "消費税申告書(簡易課税用)､付表4､付表5-(2)"
                        lblFuhyoYoshiki1.Text = "（平成28年1月1日以後に開始する課税期間で、経過措置対象課税資産の譲渡等を含まない場合に使用）"
                        lblFuhyoYoshiki2.Text = "（平成28年1月1日以後に開始する課税期間で、経過措置対象課税資産の譲渡等を含む場合に使用）"
                    Else
                        optFuhyoYoshikiKbn0.Text = "消費税申告書(一般用)､付表2、特定課税仕入れがある場合の課税標準額等の内訳書"
                        optFuhyoYoshikiKbn1.Text = "消費税申告書(一般用)､付表1､付表2-(2)、特定課税仕入れがある場合の課税標準額等の内訳書"
                        lblFuhyoYoshiki1.Text = "（平成27年10月1日以後に終了する課税期間で、経過措置対象課税資産の譲渡等を含まない場合に使用）"
                        lblFuhyoYoshiki2.Text = "（平成27年10月1日以後に終了する課税期間で、経過措置対象課税資産の譲渡等を含む場合に使用）"
                    End If

            End Select
        Catch ex As Exception
            ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "リンクラベルがクリックされた場合の処理"
    Private Sub lblShinkokushoYoshikiKbn_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblShinkokushoYoshikiKbn.LinkClicked
        Try
            ' ヘルプの表示
            HelpController.Instance.ShowHelp(lblShinkokushoYoshikiKbn, System.IO.Path.Combine(PathInfo.GetHelpChmPath(False), "SHZ2005.chm"), "V272YoshikiSelectShinkokusho.htm")
        Catch ex As Exception
            ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "確認ボタンが押された場合の処理"
    ''' <summary>
    ''' Only closes the form; the saving happens in the Closing handler.
    ''' </summary>
    Private Sub btnAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click
        Try
            Me.Close()
        Catch ex As Exception
            ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "F10キーが押された場合の処理"
    ''' <summary>
    ''' Moves focus to the confirm button without clicking it.
    ''' </summary>
    Private Sub uclJalnorexFunctionControl_F10KeyDown() Handles uclJalnorexFunctionControl.F10KeyDown
        Try
            ' F10キー押下時のデフォルト処理
            btnAffirmation.Select()
        Catch ex As Exception

            ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "F12キーが押された場合の処理"
    ' F12キーが押された場合の処理
    Private Sub uclJalnorexFunctionControl_F12KeyDown() Handles uclJalnorexFunctionControl.F12KeyDown
        Try
            ' F12キー押下時のデフォルト処理
            Me.Close()
        Catch ex As Exception

            ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "SF12キーが押された場合の処理"
    ''' <summary>
    ''' Closes all windows through FormController; this form's own Closing handler is where its
    ''' saving and lock release happen.
    ''' </summary>
    Private Sub uclJalnorexFunctionControl_SF12KeyDown() Handles uclJalnorexFunctionControl.SF12KeyDown
        Try
            ' 全てのウィンドウを閉じる
            FormController.Instance.AllClose()

        Catch ex As Exception
            ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "申告書・付表の様式選択画面データの表示"
    ''' <summary>
    ''' Fills the combo, hides editions that do not fit the fiscal period, picks the stored edition
    ''' or a fallback, and then restores the saved option values.
    ''' </summary>
    Private Sub ShowYoushikiSelectData()

        Dim setData As ShzBaseData.T_ShzBaseRow
        setData = dataResultDs.ShzBase.T_ShzBase(0)

        Dim visibleFalse As New List(Of Integer)
        ' Turns the stored code into a combo index: a code of "2" gives (2 - 3) * -1 = 1, which is
        ' H27_4.
        Dim index As Integer = NullReplace.NInt(beforeShinkokushoYoshikiKbn) - 3
        index *= -1
        Dim fuhyoYoshiki As String = beforeFuhyoYoshikiKbn

        With cboShinkokushoYoshikiKbn
            .Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "平成27年10月改正様式", "", "3"))
            .Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "平成27年4月改正様式", "", "2"))
            .Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "平成26年4月改正様式", "", "1"))
            .Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "平成9年4月改正様式", "", "0"))
            ' Starts with no selection, so the later assignment of the chosen index is a change
            ' from -1.
            .SelectedIndex = -1
        End With

        ' Each branch lists the items to hide for the period From/ToJigyoNendo; if the stored
        ' index is among them, it falls back to a default, and in most branches it also forces
        ' schedule option "1".
        With UserContext.Komonsaki
            ' Periods ending on or before 2014/03/31 may use only H9.
            If .ToJigyoNendo <= DateValue("2014/03/31") Then
                visibleFalse.AddRange({CInt(ShinkokuYoshikiIndex.H27_10), CInt(ShinkokuYoshikiIndex.H27_4), CInt(ShinkokuYoshikiIndex.H26)})
                If visibleFalse.Contains(index) Then
                    index = ShinkokuYoshikiIndex.H9
                End If

            ' Periods that straddle 2014/04/01 may use H26 or H9; a hidden stored index falls back
            ' to H26 and keeps the stored schedule option.
            ElseIf .FromJigyoNendo <= DateValue("2014/03/31") AndAlso DateValue("2014/04/01") <= .ToJigyoNendo Then
                visibleFalse.AddRange({CInt(ShinkokuYoshikiIndex.H27_10), CInt(ShinkokuYoshikiIndex.H27_4)})
                If visibleFalse.Contains(index) Then
                    index = ShinkokuYoshikiIndex.H26
                End If

            ElseIf DateValue("2014/04/01") <= .FromJigyoNendo AndAlso .ToJigyoNendo <= DateValue("2015/03/31") Then
                ' Periods entirely within 2014/04/01 to 2015/03/31 may use only H26.
                visibleFalse.AddRange({CInt(ShinkokuYoshikiIndex.H27_10), CInt(ShinkokuYoshikiIndex.H27_4), CInt(ShinkokuYoshikiIndex.H9)})
                If visibleFalse.Contains(index) Then
                    index = ShinkokuYoshikiIndex.H26
                    fuhyoYoshiki = "1"
                End If

            ElseIf kazeiKbn.Equals("2") OrElse kazeiKbn.Equals("0") Then
                ' 一般課税または個別対応の場合 
                Select Case .FromJigyoNendo
                    ' Start on or before 2015/03/31: an end between 2015/04/01 and 2015/09/30
                    ' leaves H27_4 and H26, and a later end leaves H27_10 too.
                    Case Is <= DateValue("2015/03/31")

                        If DateValue("2015/04/01") <= .ToJigyoNendo AndAlso .ToJigyoNendo <= DateValue("2015/09/30") Then
                            visibleFalse.AddRange({CInt(ShinkokuYoshikiIndex.H27_10), CInt(ShinkokuYoshikiIndex.H9)})
                        ElseIf DateValue("2015/10/01") <= .ToJigyoNendo Then
                            visibleFalse.AddRange({CInt(ShinkokuYoshikiIndex.H9)})
                        End If
                        If visibleFalse.Contains(index) Then
                            index = ShinkokuYoshikiIndex.H26
                            fuhyoYoshiki = "1"
                        End If

                    ' Example: a period from 2015/04/01 to 2016/03/31 hides H26 and H9, so a
                    ' stored code of "0" (index 3) falls back to H27_4 with schedule option "1".
                    Case DateValue("2015/04/01") To DateValue("2015/09/30")

                        If .ToJigyoNendo <= DateValue("2015/09/30") Then
                            visibleFalse.AddRange({CInt(ShinkokuYoshikiIndex.H27_10), CInt(ShinkokuYoshikiIndex.H26), CInt(ShinkokuYoshikiIndex.H9)})
                        ElseIf DateValue("2015/10/01") <= .ToJigyoNendo Then
                            visibleFalse.AddRange({CInt(ShinkokuYoshikiIndex.H26), CInt(ShinkokuYoshikiIndex.H9)})
                        End If
                        If visibleFalse.Contains(index) Then
                            index = ShinkokuYoshikiIndex.H27_4
                            fuhyoYoshiki = "1"
                        End If

                    ' Periods starting on or after 2015/10/01 may use only H27_10.
                    Case Is >= DateValue("2015/10/01")

                        visibleFalse.AddRange({CInt(ShinkokuYoshikiIndex.H27_4), CInt(ShinkokuYoshikiIndex.H26), CInt(ShinkokuYoshikiIndex.H9)})
                        If visibleFalse.Contains(index) Then
                            index = ShinkokuYoshikiIndex.H27_10
                            fuhyoYoshiki = "1"
                        End If
                End Select

            ElseIf kazeiKbn.Equals("1") Then
                ' 簡易課税の場合
                Select Case .FromJigyoNendo
                    ' Same structure as the general case, but the simplified-taxation limits sit
                    ' at 2015/12/31 and 2016/01/01 instead of 2015/09/30 and 2015/10/01.
                    Case Is <= DateValue("2015/03/31")
                        If DateValue("2015/04/01") <= .ToJigyoNendo AndAlso .ToJigyoNendo <= DateValue("2015/12/31") Then
                            visibleFalse.AddRange({CInt(ShinkokuYoshikiIndex.H27_10), CInt(ShinkokuYoshikiIndex.H9)})
                        ElseIf DateValue("2016/01/01") <= .ToJigyoNendo Then
                            visibleFalse.AddRange({CInt(ShinkokuYoshikiIndex.H9)})
                        End If
                        If visibleFalse.Contains(index) Then
                            index = ShinkokuYoshikiIndex.H26
                            fuhyoYoshiki = "1"
                        End If
                    Case DateValue("2015/04/01") To DateValue("2015/12/31")
                        If .ToJigyoNendo <= DateValue("2015/12/31") Then
                            visibleFalse.AddRange({CInt(ShinkokuYoshikiIndex.H27_10), CInt(ShinkokuYoshikiIndex.H26), CInt(ShinkokuYoshikiIndex.H9)})
                        ElseIf DateValue("2016/01/01") <= .ToJigyoNendo Then
                            visibleFalse.AddRange({CInt(ShinkokuYoshikiIndex.H26), CInt(ShinkokuYoshikiIndex.H9)})
                        End If
                        If visibleFalse.Contains(index) Then
                            index = ShinkokuYoshikiIndex.H27_4
                            fuhyoYoshiki = "1"
                        End If
                    Case Is >= DateValue("2016/01/01")
                        visibleFalse.AddRange({CInt(ShinkokuYoshikiIndex.H27_4), CInt(ShinkokuYoshikiIndex.H26), CInt(ShinkokuYoshikiIndex.H9)})
                        If visibleFalse.Contains(index) Then
                            index = ShinkokuYoshikiIndex.H27_10
                            fuhyoYoshiki = "1"
                        End If
                End Select
            End If
        End With

        ' Hidden items stay in the list, so indexes keep matching ShinkokuYoshikiIndex.
        For Each visibleIndex As Integer In visibleFalse
            CType(cboShinkokushoYoshikiKbn.Items(visibleIndex), GrapeCity.Win.Input.ComboItem).Visible = False
        Next

        ' Selecting the index runs the SelectedIndexChanged logic, which sets the enabled states
        ' checked below.
        cboShinkokushoYoshikiKbn.SelectedIndex = index

        ' Any value other than "0" or "1" leaves both schedule options as they are.
        If fuhyoYoshiki.Equals("0") Then
            optFuhyoYoshikiKbn0.Checked = True
        ElseIf fuhyoYoshiki.Equals("1") Then
            optFuhyoYoshikiKbn1.Checked = True
        End If

        ' The saved flag is restored only when the selected edition allows the choice; otherwise
        ' the value forced by the combo handler stays.
        If gpbTokuKazeiShiireKbn.Enabled Then
            If setData.TokuKazeiShiireKbn = False Then
                optTokuKazeiShiireKbn0.Checked = True
            ElseIf setData.TokuKazeiShiireKbn = True Then
                optTokuKazeiShiireKbn1.Checked = True

            End If
        End If

        ' The saved refund form is restored only under H9, the only edition that enables this
        ' group.
        If gpbKanpuYoshikiSelect.Enabled Then
            If setData.KanpuYoshikiKbn.Equals("0") Then
                optKanpuYoshikiKbn0.Checked = True
            ElseIf setData.KanpuYoshikiKbn.Equals("1") Then
                optKanpuYoshikiKbn1.Checked = True
            End If
        End If

        ' The message setting does not depend on the edition, so it is always restored.
        If setData.YoshikiMessageKbn = False Then
            optYoshikiMessageKbn0.Checked = True
        ElseIf setData.YoshikiMessageKbn = True Then
            optYoshikiMessageKbn1.Checked = True
        End If
    End Sub
#End Region

#Region "申告書・付表の様式選択画面データへの設定"
    Private Sub SetYoushikiSelectData()

        ' Stores the Value of the selected item, which is the code "3" to "0", not its index.
        dataResultDs.ShzBase.T_ShzBase(0).NShinkokushoYoshikiKbn = NullReplace.NStr(CType(cboShinkokushoYoshikiKbn.SelectedItem, GrapeCity.Win.Input.ComboItem).Value)
        ' Anything other than option 0 is stored as "1".
        If optFuhyoYoshikiKbn0.Checked Then
            dataResultDs.ShzBase.T_ShzBase(0).NFuhyoYoshikiKbn = "0"
        Else
            dataResultDs.ShzBase.T_ShzBase(0).NFuhyoYoshikiKbn = "1"
        End If

        ' The stored flag is True only when option 1 is checked, so a disabled group forced to
        ' option 0 saves False.
        dataResultDs.ShzBase.T_ShzBase(0).NTokuKazeiShiireKbn = optTokuKazeiShiireKbn1.Checked

        ' Anything other than option 0 is stored as "1".
        If optKanpuYoshikiKbn0.Checked Then
            dataResultDs.ShzBase.T_ShzBase(0).NKanpuYoshikiKbn = "0"
        Else
            dataResultDs.ShzBase.T_ShzBase(0).NKanpuYoshikiKbn = "1"
        End If

        If optYoshikiMessageKbn1.Checked = True Then
            dataResultDs.ShzBase.T_ShzBase(0).NYoshikiMessageKbn = True
        Else
            dataResultDs.ShzBase.T_ShzBase(0).NYoshikiMessageKbn = False
        End If
    End Sub
#End Region

#Region "排他制御処理"

    ''' <summary>
    ''' 排他制御の登録を行います。
    ''' </summary>
    ''' <remarks></remarks>

    Private Sub RegistExclusion()
        ' A new GUID is made on each call, so each registration is a separate lock entry.
        exParam.ExclusionGuid = Guid.NewGuid.ToString
        exParam.JimushoID = UserContext.JimushoID
        exParam.UserID = UserContext.User.UserID
        exParam.NaibuID = UserContext.Komonsaki.NaibuID
        ' The lock covers both the basic fiscal years and the system fiscal years of the current
        ' client.
        exParam.FromNendo = UserContext.Komonsaki.FromBasicJigyoNendo
        exParam.ToNendo = UserContext.Komonsaki.ToBasicJigyoNendo
        exParam.SystemFromNendo = UserContext.Komonsaki.FromJigyoNendo
        exParam.SystemToNendo = UserContext.Komonsaki.ToJigyoNendo
        exParam.SubSystemID = UserContext.SubSystemID
        exParam.DetailesFuncID = "ShzF"

        Dim exController As New ExclusionController
        '排他制御
        Dim rsltExclusion As ExclusionResultData
        '排他登録
        rsltExclusion = exController.ExclusionRegister(UserContext, exParam, ExclusionResultData.ExclusionLevel.ShzLv5ShzKeijoExc, False)
        '終了確認
        If Not rsltExclusion.CheckResult Then
            '排他で更新できない時
            ShowMessage(UserContext, "Exclusion_Err_Komonsaki", "", "", "", "", "", "")
            ' The flag is the only signal to the caller; Load checks it and closes the form.
            isExclusionError = True
            Return
        End If

    End Sub

    ''' <summary>
    ''' 排他制御の終了をチェックし、終了時は排他制御の解除を行います。
    ''' </summary>
    ''' <remarks></remarks>

    Private Sub ReleaseExclusion()
        '排他制御用クラス宣言
        Dim exController As New ExclusionController
        '排他制御
        Dim rsltExclusion As ExclusionResultData
        '終了確認
        rsltExclusion = exController.ExclusionCheck(UserContext, exParam, ExclusionResultData.ExclusionLevel.Undefined, False)
        ' The lock is released only when the check reports a false CheckResult.
        If Not rsltExclusion.CheckResult Then
            exController.ExclusionRelease(UserContext, exParam, True)
        End If
        ' The parameters are replaced with a new instance whatever the check result.
        exParam = New ExclusionResultData.ExclusionParameters

    End Sub

#End Region

End Class
