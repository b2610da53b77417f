' Batch-prints tax return reports for several clients picked in a multi-select client dialog,
' which fills the on-screen client list. On load the form sets up column captions, the MyNumber
' option and the submission date, and closes if the dialog is cancelled. F6 reopens the dialog,
' and newly picked OCR clients may get a zero default in one sheet column. F9 walks the client
' list and sends one report batch per client, for up to four report kinds, each using the per-row
' copy counts. The F9 path relies on the list having been filled by a dialog call beforehand.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports Jalnorex.Ixvorio.Shz.Data2005

Public Class frmShzTeiFukusuOut

    ''' <summary>
    ''' Report class IDs that may be printed for the original return when a client's Kubun is 0; for
    ''' any other Kubun or report kind, every class ID returned by GetData is printed. Shared, so
    ''' all instances of the form use the same list.
    ''' </summary>
    Private Shared PrintTargetClassHojinOCR As String() = New String() {"ShzShinkokushoIppanOutputEdit", _
                                                                  "ShzShinkokushoKaniOutputEdit", _
                                                                  "Shz8PerShinkokushoIppanOutputEdit", _
                                                                  "Shz8PerShinkokushoKaniOutputEdit", _
                                                                  "Shz6ShuShinkokushoIppanOutputEdit", _
                                                                  "Shz6ShuShinkokushoKaniOutputEdit", _
                                                                  "ShzV272ShinkokushoIppanOutputEdit", _
                                                                  "ShzV272ShinkokushoKaniOutputEdit", _
                                                                  "ShzV272TokuKazeiShiireOutputEdit", _
                                                                  "Shz10PerShinkokushoIppanOutputEdit", _
                                                                  "Shz10PerShinkokushoKaniOutputEdit", _
                                                                  "Shz10PerKazeihyojunOutputEdit", _
                                                                  "ShzVR051ShinkokushoIppanOutputEdit", _
                                                                  "ShzVR051ShinkokushoKaniOutputEdit"}
    ''' <summary>
    ''' Form type codes that keep their copy count. A newly selected OCR client whose code is not
    ''' one of these gets column 4 of its sheet row set to 0.
    ''' </summary>
    Private ReadOnly ocrZeroCopiesExcludedFormTypes As String() = New String() {"0", "1", "2", "3", "4", "5"}

    ''' <summary>
    ''' 過去に処理対象となった顧問先内部IDのリストを保持する変数
    ''' </summary>
    Private usedNaibuIDList As New List(Of Integer)

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        Me.InitializeComponent()

    End Sub

    ''' <summary>
    ''' ロード時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MyLoad(sender As Object, e As EventArgs) Handles MyBase.Load

        Try

            ' For OCR clients the Teishutsu column is captioned ＯＣＲ and the Etc1 column is shown
            ' as 提出用. F9 reads Etc1 as the copy count for 送信用.
            If Me.UserContext.Komonsaki.Kubun = Jalnorex.Ixvorio.Shz.Data2005.ShzEnumSet.ShzKomonsakiKubun.EnumValue.OCR Then
                TeishutsuCaption = "ＯＣＲ"
                Etc1Caption = "提出用"
                Etc1Visible = True
            End If

            '顧問先選択
            If Me.ShowShzKomonsakiSelect() = Windows.Forms.DialogResult.Cancel Then
                ' Cancelling the first client selection closes the form, since there is nothing to
                ' print.
                Me.CloseMe()
                Exit Sub
            End If

            '申告の顧問先で、事業年度開始が平成28年(2016)1月1日以降の場合
            If Me.UserContext.Komonsaki.Kubun = ShzEnumSet.ShzKomonsakiKubun.EnumValue.申告 AndAlso _
               New DateTime(2016, 1, 1) <= Me.UserContext.Komonsaki.FromJigyoNendo Then
                Me.IsMyNumberKbn = True
                Me.lblMyNumberHikae.Visible = True
            Else
                ' Any client that is not 申告, or whose fiscal year starts before 2016-01-01, gets
                ' the "not output" option, so F9 passes mynumberKbn "0" unless the user picks
                ' another option.
                Me.IsMyNumberKbn = False
                Me.optNotOutput.Checked = True
                Me.lblMyNumberHikae.Visible = False
            End If

            ' Only the era and year of today's date are set, in the Japanese calendar. For
            ' example, a current date of Reiwa 6 sets the era box to Reiwa and the year box to 6,
            ' and the rest is left to the user.
            Dim ei As JapaneseEra
            ei = New DateUtil().ToJapaneseEra(Date.Now)
            txtTeishutsuDate.cmbEra.Text = ei.Era
            txtTeishutsuDate.cmbYear.Text = ei.Year.ToString

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面をロードする時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Me.CloseMe()
        End Try

    End Sub
    ''' <summary>
    ''' F6キー押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MyF6KeyDown() Handles MyBase.F6KeyDown
        Try
            '顧問先一覧の設定
            Me.ShowShzKomonsakiSelect()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub MyF9KeyDown() Handles MyBase.F9KeyDown
        Try

            ' The holder is replaced at once by the value from GetOutputTeishutsuDate. That one
            ' object is then reused for every client row, and its MyNumber is reassigned per row
            ' just before that row's reports are added.
            Dim vData As New ShzReportDataHolderData
            ' 提出用日付取得
            vData = ShzUICommon.GetOutputTeishutsuDate(Me.txtTeishutsuDate)
            vData.PrintKbn = True '印刷制御

            Dim vLogic As New ShzTeiFukusuOutLogicGW
            Dim vResultData As ShzTeiFukusuOutResultData = Nothing
            Dim vOIC As OutputInfoCollection = Nothing
            Dim vMaiSu As Integer = 0
            Dim flg1 As Boolean = False

            '帳票出力対象印刷処理
            Dim mynumberKbn As String
            ' Maps the three radio options to the code that GetOutputMyNumber expects: not output
            ' is "0", output is "1", and the remaining option is "2".
            If Me.optNotOutput.Checked = True Then
                mynumberKbn = "0"
            ElseIf Me.optOutput.Checked = True Then
                mynumberKbn = "1"
            Else
                mynumberKbn = "2"
            End If

            ' Each client row gets a fresh collection and is printed as its own batch. Its
            ' UserContext column supplies the context for fetching data and for every add call.
            For Each row As DataRow In Me.KomonsakiList.Rows
                vOIC = New OutputInfoCollection
                vMaiSu = 0
                Dim komonsakiUserContext = DirectCast(row.Item("UserContext"), UserContextData)
                '帳票データの収集
                vResultData = vLogic.GetData(komonsakiUserContext)
                'マイナンバーの設定
                vData.MyNumber = ShzUICommon.GetOutputMyNumber(komonsakiUserContext, mynumberKbn, vResultData.ReportData.Tables("M_CmmKomonsakiInfo"), ShzUICommon.CheckOutputHojinNumber(vResultData.ReportData))

                ' Index 0 to 3 selects the report kind and its copy column: Teishutsu, Etc1,
                ' Hikae, JimushoHikae. When TeishutsuVisible is False every count is forced to 0,
                ' so nothing is added for that row.
                For i As Integer = 0 To 3
                    Dim syurui As ReportSyurui
                    Select Case i
                        Case 0
                            syurui = ReportSyurui.申告書正本
                            vMaiSu = NullReplace.NInt(IIf(TeishutsuVisible, row.Item("Teishutsu"), 0))
                        Case 1
                            syurui = ReportSyurui.送信用
                            vMaiSu = NullReplace.NInt(IIf(TeishutsuVisible, row.Item("Etc1"), 0))
                        Case 2
                            syurui = ReportSyurui.控
                            vMaiSu = NullReplace.NInt(IIf(TeishutsuVisible, row.Item("Hikae"), 0))
                        Case 3
                            syurui = ReportSyurui.事務所控
                            vMaiSu = NullReplace.NInt(IIf(TeishutsuVisible, row.Item("JimushoHikae"), 0))
                    End Select
                    If vMaiSu > 0 Then
                        For Each reportClassID As String In vResultData.ReportClassIDList
                            ' For a Kubun 0 client, the original return (申告書正本) prints only the
                            ' class IDs listed in PrintTargetClassHojinOCR. For example, a class
                            ' not in that list is skipped for 申告書正本 but still printed for 控 when
                            ' Hikae is above 0.
                            If komonsakiUserContext.Komonsaki.Kubun = 0 AndAlso _
                               syurui = ReportSyurui.申告書正本 Then
                                If Array.IndexOf(PrintTargetClassHojinOCR, reportClassID) <> -1 Then
                                    vOIC.add(komonsakiUserContext, reportClassID, vMaiSu, syurui, vResultData.ReportData, vData)
                                End If
                            Else
                                vOIC.add(komonsakiUserContext, reportClassID, vMaiSu, syurui, vResultData.ReportData, vData)
                            End If
                        Next
                    End If
                Next

                ' A row with no positive copy count, or with no matching class ID, produces no
                ' output. flg1 records whether any row started printing.
                If vOIC.OutputInfos IsNot Nothing AndAlso 0 < vOIC.OutputInfos.Length Then
                    Me.ReportStartCalling(vOIC)
                    flg1 = True
                End If

            Next

            ' The error message is shown only if no client in the whole list produced any output.
            If Not flg1 Then
                UIUtil.ShowMessage(Me.UserContext, "ID_Err_OutputKomonsakiSelect", "", "", "", "", "", "")
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub MyF12KeyDown() Handles MyBase.F12KeyDown
        Try

            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub MySF12KeyDown() Handles MyBase.SF12KeyDown
        Try

            ' SF12 closes every form the controller manages, not just this one.
            FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 顧問先選択画面の表示を行う共通処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ShowShzKomonsakiSelect() As DialogResult
        Dim visControl As frmShzKomonsakiSelect
        visControl = New frmShzKomonsakiSelect()
        ' Multi-select lets one dialog fill the whole output list. Each OK replaces the list with
        ' the new selection.
        visControl.IsMultiSelectMode = True
        ' The dialog is disposed after its selection has been copied into the list, or when that fails.
        Dim rsl As DialogResult
        Try
            rsl = FormController.Instance.ShowDialog(visControl, Me, Nothing)
            If rsl = Windows.Forms.DialogResult.OK Then
                '出力顧問先一覧に設定
                Me.SetKomonsakiList(visControl.KomonsakiSelectCollection)
                ' Runs before the selected IDs are added to usedNaibuIDList, so only clients seen
                ' for the first time get the zero default. A client selected again keeps no reset;
                ' its ID is simply added again, and only membership is checked.
                Me.SetHojinReiwa5nen10gatsuKaiseiSetValue(visControl.KomonsakiSelectCollection)
                For i As Integer = 0 To visControl.KomonsakiSelectCollection.Count - 1
                    usedNaibuIDList.Add(visControl.KomonsakiSelectCollection.GetKomonsakiSelectData(i).Komonsaki.NaibuID)
                Next
            End If
        Finally
            visControl.Dispose()
        End Try

        Return rsl

    End Function

    Private Sub SetHojinReiwa5nen10gatsuKaiseiSetValue(komonsakiCollection As KomonsakiSelectCollection)
        Dim targetKomonsakiUserContextList As New List(Of UserContextData)
        For i As Integer = 0 To komonsakiCollection.Count - 1
            Dim foundKomonsaki As UserContextData = komonsakiCollection.GetKomonsakiSelectData(i)
            If foundKomonsaki.Komonsaki.Kubun = KomonsakiKubunSet.EnumValue.OCR AndAlso _
               Not usedNaibuIDList.Any(Function(id) id = foundKomonsaki.Komonsaki.NaibuID) Then
                targetKomonsakiUserContextList.Add(foundKomonsaki)
            End If
        Next

        ' With no new OCR clients, the form type lookup and the sheet scan are skipped.
        If Not targetKomonsakiUserContextList.Any() Then Return

        Dim yoshikiKbnDict = New ShzTeiFukusuOutLogicGW().GetShinkokushoYoshikiKbn(Me.UserContext, targetKomonsakiUserContextList)
        ' Keeps the NaibuIDs whose form type code is not in the excluded set. For example,
        ' {101:"3", 102:"7"} yields [102].
        Dim zeroCopyNaibuIDArray As Integer() = yoshikiKbnDict.Where(Function(pair) Not ocrZeroCopiesExcludedFormTypes.Any(Function(kbn) kbn = pair.Value)) _
                                                              .Select(Function(pair) pair.Key) _
                                                              .ToArray()

        ' The sheet is searched for by name through all nested controls. If it is not found, no
        ' row is changed.
        Dim targetControlArray As Control() = Me.Controls.Find("shtKomonsakiList", True)

        If targetControlArray.Length <= 0 Then Return

        Dim shtKomonsakiList As JalnorexSheet = DirectCast(targetControlArray(0), JalnorexSheet)

        ' Column 0 of each sheet row holds the client NaibuID, compared as an Integer after null
        ' replacement. Matching rows have column 4 set to 0, and all other rows are left as they
        ' are.
        For i As Integer = 0 To shtKomonsakiList.MaxRows - 1
            If Not zeroCopyNaibuIDArray.Any(Function(id) id = NullReplace.NInt(shtKomonsakiList(0, i).Value)) Then Continue For
            shtKomonsakiList(4, i).Value = 0
        Next

    End Sub
End Class
