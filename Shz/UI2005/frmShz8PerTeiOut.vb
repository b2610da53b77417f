' A print-selection form that chooses which reports to offer and then produces them. On Load it
' fetches a result dataset through a gateway and copies values from the first row of several
' tables into fields. From those fields and the optDirectPrint state it builds the report group
' list, and for non-corporate data it also builds the manual print-setting list. On first
' activation it may show a sales-amount confirmation, then disposes the loaded dataset, so every
' read of shz8PerTeiOutDS must happen before that point. F9 fetches fresh data, runs either the
' Kani or the Ippan calculation depending on kazeiKbn, and passes one print instruction per edit
' class to the base class.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005


Public Class frmShz8PerTeiOut
    Inherits frmFwkPrintShijiBase


#Region " 定数定義 "
    ''' <summary>
    ''' Edit-class keys that the F9 handler registers in the print instruction list; the two
    ''' Shinkokusho keys are also matched in CreateReportList to decide which rows keep the
    ''' submission flag.
    ''' </summary>
    Private Const NameShz8PerFuhyo1OutputEdit As String = "Shz8PerFuhyo1OutputEdit"

    Private Const NameShz8PerFuhyo2OutputEdit As String = "Shz8PerFuhyo2OutputEdit"

    Private Const NameShz8PerFuhyo22OutputEdit As String = "Shz8PerFuhyo22OutputEdit"

    Private Const NameShz8PerFuhyo4OutputEdit As String = "Shz8PerFuhyo4OutputEdit"

    Private Const NameShz8PerFuhyo5OutputEdit As String = "Shz8PerFuhyo5OutputEdit"

    Private Const NameShz8PerFuhyo521OutputEdit As String = "Shz8PerFuhyo521OutputEdit"

    Private Const NameShz8PerFuhyo522OutputEdit As String = "Shz8PerFuhyo522OutputEdit"

    ''' <summary>
    ''' 申告書（一般用）
    ''' </summary>
    ''' <remarks></remarks>
    Private Const NameShz8PerShinkokushoIppanOutputEdit As String = "Shz8PerShinkokushoIppanOutputEdit"

    ''' <summary>
    ''' 申告書（簡易課税用）
    ''' </summary>
    ''' <remarks></remarks>
    Private Const NameShz8PerShinkokushoKaniOutputEdit As String = "Shz8PerShinkokushoKaniOutputEdit"

    Private Const NameShzShireKojoMeisaiOutputEdit As String = "ShzShireKojoMeisaiOutputEdit"

    Private Const NameShzShireKojoMeisaiHojinOutputEdit As String = "ShzShireKojoMeisaiHojinOutputEdit"

    ''' <summary>
    ''' 還付申告に関する明細書（表）
    ''' </summary>
    ''' <remarks></remarks>
    Private Const NameShzKanpuMeisaiOmoteOutputEdit As String = "ShzKanpuMeisaiOmoteOutputEdit"

    ''' <summary>
    ''' 還付申告に関する明細書（裏）
    ''' </summary>
    ''' <remarks></remarks>
    Private Const NameShzKanpuMeisaiUraOutputEdit As String = "ShzKanpuMeisaiUraOutputEdit"

    Private Const NameShz8PerKazeiKeisanJigyoOutputEdit As String = "Shz8PerKazeiKeisanJigyoOutputEdit"

    Private Const NameShz8PerKazeiKeisanNogyoOutputEdit As String = "Shz8PerKazeiKeisanNogyoOutputEdit"

    Private Const NameShz8PerKazeiKeisanFudosanOutputEdit As String = "Shz8PerKazeiKeisanFudosanOutputEdit"

    Private Const NameShz8PerKazeiUriageOutputEdit As String = "Shz8PerKazeiUriageOutputEdit"

    Private Const NameShz8PerKazeiShiireOutputEdit As String = "Shz8PerKazeiShiireOutputEdit"

    Private Const NameShzV272KazeiKeisanJigyoOutputEdit As String = "ShzV272KazeiKeisanJigyoOutputEdit"

    Private Const NameShzV272KazeiKeisanNogyoOutputEdit As String = "ShzV272KazeiKeisanNogyoOutputEdit"

    Private Const NameShzV272KazeiKeisanFudosanOutputEdit As String = "ShzV272KazeiKeisanFudosanOutputEdit"

    Private Const NameShzV272KazeiUriageOutputEdit As String = "ShzV272KazeiUriageOutputEdit"

    Private Const NameShzV272KazeiShiireOutputEdit As String = "ShzV272KazeiShiireOutputEdit"

    ''' <summary>
    ''' 法人・個人区分の値：法人
    ''' </summary>
    ''' <remarks></remarks>
    Private Const HojinKojinKbnHojin As Integer = 0

    ''' <summary>
    ''' 法人・個人区分の値:個人
    ''' </summary>
    ''' <remarks></remarks>
    Private Const HojinKojinKbnKojin As Integer = 1

#End Region

#Region " メンバー変数 "


    ''' <summary>
    ''' 課税区分
    ''' </summary>
    ''' <remarks></remarks>
    Private kazeiKbn As String = String.Empty

    ''' <summary>
    ''' 法人・個人区分（真：法人、偽：個人）
    ''' </summary>
    ''' <remarks></remarks>
    Private hojinKojinKbn As Boolean = False

    ''' <summary>
    ''' 画面が初めて表示されたかどうか
    ''' </summary>
    ''' <remarks></remarks>
    Private isActivated As Boolean = False

    ''' <summary>
    ''' 読込んだ提出資料出力DataSet
    ''' </summary>
    ''' <remarks></remarks>
    Private shz8PerTeiOutDS As Shz8PerTeiOutResultData = Nothing

    ''' <summary>
    ''' 一般課税で申告する場合の端数処理後の消費税額を格納
    ''' </summary>
    ''' <remarks></remarks>
    Private kingaku8 As Decimal = 0

    ''' <summary>
    ''' 還付申告に関する明細書の様式区分を格納
    ''' </summary>
    ''' <remarks></remarks>
    Private kanpuYoshikiKbn As String = String.Empty

    ''' <summary>
    ''' 付表のタイプを格納
    ''' </summary>
    ''' <remarks></remarks>
    Private fuhyoKbn As String

#End Region

#Region " コンストラクタ "

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

#End Region

#Region " 画面のロード処理 "


    ''' <summary>
    ''' 画面のロード処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmShz8PerTeiOut_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Any failure here shows an error and closes the form, including an empty table whose row
        ' 0 cannot be read, so the screen is never left half set up.
        Try
            '-------------------------------
            '　表示モード決定
            '-------------------------------

            Dim GW As New Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005.Shz8PerTeiOutBusinessLogicGW

            ' Kept in a field only so the Activated handler can read it for the confirmation
            ' message before disposing it; F9 does not use it and fetches its own copy.
            shz8PerTeiOutDS = GW.GetData(Me.UserContext)

            Dim shzKomonsakiInfoDS As New ShzKomonsakiInfoData

            ' Only the first row is used; if the table has no rows the index throws and the Catch
            ' below closes the form.
            Dim komonsakiInfoRow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = shz8PerTeiOutDS.ShzKomonsakiInfo.M_CmmKomonsakiInfo(0)

            '課税区分を取得
            kazeiKbn = komonsakiInfoRow.KazeiKbn

            '法人・個人区分を取得
            hojinKojinKbn = komonsakiInfoRow.HojinKojinKbn

            Dim shz8perShinkokushoIppanData As Shz8perShinkokushoIppanData.T_Shz8perShinkokushoIppanRow = _
                shz8PerTeiOutDS.Shz8perShinkokushoIppan.T_Shz8perShinkokushoIppan(0)

            ' Read whatever kazeiKbn is, but it is only consulted in the kazeiKbn "0"/"2" branches
            ' of SetGroupList, where a value of 1 or more adds the two Kanpu reports.
            kingaku8 = shz8perShinkokushoIppanData.IppanKingaku8

            '還付申告に関する明細書の様式区分を取得
            Dim shzBaseRow As ShzBaseData.T_ShzBaseRow = shz8PerTeiOutDS.ShzBase.T_ShzBase(0)

            kanpuYoshikiKbn = shzBaseRow.KanpuYoshikiKbn

            '印刷付表のタイプを取得
            fuhyoKbn = shzBaseRow.FuhyoYoshikiKbn

            ' Must run after kazeiKbn, hojinKojinKbn, kingaku8 and fuhyoKbn are set, since
            ' SetGroupList branches on all of them; fuhyoKbn has no initial value, so an earlier
            ' call would fail on Equals.
            SetGroupList()


            'メニューで選択されたデータ種別
            If hojinKojinKbn = False Then
                'データ種類が個人の場合
                TeishutsuCaption = "ＯＣＲ"
                ' For non-corporate data the Teishutsu column is captioned as OCR and the Etc1
                ' column is shown as the submission copy.
                TeishutsuVisible = True
                Etc1Caption = "提出用"
                Etc1Visible = True

                ' Only the non-corporate path builds the manual setting list; it reads the rows
                ' currently bound to ReportListSheet, which is why it follows SetGroupList.
                CreateReportList()

            Else
                'データ種類が法人の場合
                TeishutsuCaption = "提出用"
                TeishutsuVisible = True
                Etc1Visible = False


                ' The office-copy column is hidden when direct print is checked;
                ' SetJimushoHikaeVisible applies the same rule whenever the option changes later.
                If optDirectPrint.Checked = True Then
                    JimushoHikaeVisible = False
                Else
                    JimushoHikaeVisible = True
                End If

            End If

            '提出用年月日に本日の日付を設定する
            Dim jaEra As JapaneseEra = New DateUtil().ToJapaneseEra(DateTime.Now())
            ' Only the era and year of today's date are put into the submission date control.
            txtTeishutsuDate.cmbEra.Text = jaEra.Era
            txtTeishutsuDate.cmbYear.Text = jaEra.Year.ToString()

            ' Attached only after the initial setup succeeds, so later toggles of optDirectPrint
            ' recompute the office-copy visibility and the group list.
            AddHandler optDirectPrint.CheckedChanged, AddressOf SetJimushoHikaeVisible

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面をロードする時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            ' The form is closed after the message because the fields the rest of the screen
            ' depends on may not have been set.
            CloseMe()
        End Try
    End Sub

#End Region

#Region " 画面が表示された時の処理 "


    ''' <summary>
    ''' 画面が表示された時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmShz8PerTeiOut_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        ' Activated fires every time the form regains focus; the flag limits the confirmation and
        ' the disposal to the first time.
        If isActivated = False Then

            isActivated = True
            ' The message function returns the default DialogResult when no warning applies, which
            ' is not No, so the form stays open in that case.
            If ShowKazeiUriageDakaMessage() = DialogResult.No Then
                ' 「いいえ」が押された場合、画面を閉じる
                Me.Close()
            End If
            '作成したデータを解放
            shz8PerTeiOutDS.Dispose()
            ' From here on shz8PerTeiOutDS is Nothing; the disposal also runs when the user chose
            ' No and the form is closing.
            shz8PerTeiOutDS = Nothing

        End If
    End Sub

#End Region

#Region " F9:設定ボタンの押下処理 "


    ''' <summary>
    ''' F9:設定ボタンの押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmShz8PerTeiOut_F9KeyDown() Handles Me.F9KeyDown

        Try


            '-------------------------------
            '　提出年月日の取得
            '-------------------------------

            Dim infoData As New ShzReportDataHolderData()
            ' The submission date is read from the era/year control, and PrintKbn records whether
            ' optKomokuPrint1 is checked.
            infoData = ShzUICommon.GetOutputTeishutsuDate(txtTeishutsuDate)
            infoData.PrintKbn = optKomokuPrint1.Checked()

            '-------------------------------
            '　消費税試算処理実行
            '-------------------------------
            '１）印刷処理に必要なデータを取得する

            Dim GW As New Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005.Shz8PerTeiOutBusinessLogicGW
            Dim shz8PerTeiOutResultData As Shz8PerTeiOutResultData

            ' Fetched again here because the dataset loaded in Load has already been disposed on
            ' first activation.
            shz8PerTeiOutResultData = GW.GetData(Me.UserContext)

            '２）帳票ごとに値を設定するロジックを呼び出す

            Dim data As DataSet
            ' Only "1" goes through CalcKaniAll; every other value, including "0", "2" and
            ' anything unexpected, goes through CalcIppanAll, whereas SetGroupList recognises only
            ' "0", "1" and "2".
            If kazeiKbn.Equals("1") Then
                data = New Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005.ShzKaniInputBusinessLogicGW().CalcKaniAll(Me.UserContext, shz8PerTeiOutResultData.GetAllDataSet())
            Else
                data = New Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005.ShzHonsokuInputBusinessLogicGW().CalcIppanAll(Me.UserContext, shz8PerTeiOutResultData.GetAllDataSet())
            End If


            '３）帳票ごとに印刷指示情報を設定する
            Dim printShijiList As PrintShijiDataInfo = New PrintShijiDataInfo()
            ' All 21 edit classes receive the same calculated dataset and date holder; nothing in
            ' this method chooses which of them are actually printed.
            With printShijiList
                .Add(NameShz8PerFuhyo1OutputEdit, data, infoData)
                .Add(NameShz8PerFuhyo2OutputEdit, data, infoData)
                .Add(NameShz8PerFuhyo22OutputEdit, data, infoData)
                .Add(NameShz8PerFuhyo4OutputEdit, data, infoData)
                .Add(NameShz8PerFuhyo5OutputEdit, data, infoData)
                .Add(NameShz8PerFuhyo521OutputEdit, data, infoData)
                .Add(NameShz8PerFuhyo522OutputEdit, data, infoData)
                .Add(NameShz8PerShinkokushoIppanOutputEdit, data, infoData)
                .Add(NameShz8PerShinkokushoKaniOutputEdit, data, infoData)
                .Add(NameShzKanpuMeisaiOmoteOutputEdit, data, infoData)
                .Add(NameShzKanpuMeisaiUraOutputEdit, data, infoData)
                .Add(NameShz8PerKazeiKeisanJigyoOutputEdit, data, infoData)
                .Add(NameShz8PerKazeiKeisanNogyoOutputEdit, data, infoData)
                .Add(NameShz8PerKazeiKeisanFudosanOutputEdit, data, infoData)
                .Add(NameShz8PerKazeiUriageOutputEdit, data, infoData)
                .Add(NameShz8PerKazeiShiireOutputEdit, data, infoData)
                .Add(NameShzV272KazeiKeisanJigyoOutputEdit, data, infoData)
                .Add(NameShzV272KazeiKeisanNogyoOutputEdit, data, infoData)
                .Add(NameShzV272KazeiKeisanFudosanOutputEdit, data, infoData)
                .Add(NameShzV272KazeiUriageOutputEdit, data, infoData)
                .Add(NameShzV272KazeiShiireOutputEdit, data, infoData)
            End With
            'ActiveReportフォームの起動を呼びだし元に委譲する
            ReportStartCallingAuto(printShijiList)

        Catch ex As Exception
            ' Errors are reported but the form stays open, so the user can change the settings and
            ' press F9 again.
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region " F12:終了ボタンの処理 "


    ''' <summary>
    ''' F12:終了ボタンの処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmShz8PerTeiOut_F12KeyDown() Handles Me.F12KeyDown
        Try
            ' 終了する
            ' Closeメソッドを使えばよい
            Me.Close()

        Catch ex As Exception
            ' Only this form is closed; the SF12 handler below closes every open form.
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " SF12:全終了の処理 "

    ''' <summary>
    ''' SF12:全終了の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmShz8PerTeiOut_SF12KeyDown() Handles Me.SF12KeyDown
        ' Delegates to the form controller, which closes every open screen together with the menu
        ' form.
        Try
            ' 開いてる画面をすべて閉じてメニューフォームも閉じて終了する
            ' フォームコントローラのAllCloseメソッドを呼ぶ
            FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " 対象の帳票をグループリストに設定する"

    ''' <summary>
    ''' 対象の帳票をグループリストに設定する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetGroupList()

        ' Stays Nothing when no branch below matches, for example non-corporate data with fuhyoKbn
        ' other than "0" or "1" or kazeiKbn outside "0" to "2", and that Nothing is what gets
        ' passed on.
        Dim reportListTemp As String() = Nothing

        'データ種別が個人の場合
        If hojinKojinKbn = False Then
            If kazeiKbn.Equals("1") Then
                If optDirectPrint.Checked = False Then
                    ' fuhyoKbn "0" pairs ShinK with Fh5, while "1" pairs it with Fh4 and the two
                    ' pages of Fh52.
                    If fuhyoKbn.Equals("0") Then
                        reportListTemp = New String() {"Shz8PerShinK", _
                                                       "Shz8PerFh5"}
                    ElseIf fuhyoKbn.Equals("1") Then
                        reportListTemp = New String() {"Shz8PerShinK", _
                                                       "Shz8PerFh4", _
                                                       "Shz8PerFh52P1", _
                                                       "Shz8PerFh52P2"}
                    End If
                Else
                    If optDirectPrint.Checked = True Then
                        ' With direct print checked, only the return itself is listed, with no
                        ' attached forms.
                        reportListTemp = New String() {"Shz8PerShinK"}
                    End If
                End If
            ElseIf kazeiKbn.Equals("0") OrElse kazeiKbn.Equals("2") Then
                If optDirectPrint.Checked = False Then
                    If fuhyoKbn.Equals("0") Then
                        ' kingaku8 is a Decimal, so 1 or more adds the Kanpu pair and 0 or less
                        ' omits it; a fractional value such as 0.5 matches neither branch and
                        ' leaves the list Nothing.
                        If 1 <= kingaku8 Then
                            reportListTemp = New String() {"Shz8PerShinI", _
                                                           "Shz8PerFh2", _
                                                           "ShzKanpuOmote", _
                                                           "ShzKanpuUra"}
                        ElseIf kingaku8 <= 0 Then
                            reportListTemp = New String() {"Shz8PerShinI", _
                                                           "Shz8PerFh2"}
                        End If
                    ElseIf fuhyoKbn.Equals("1") Then
                        If 1 <= kingaku8 Then
                            reportListTemp = New String() {"Shz8PerShinI", _
                                                           "Shz8PerFh1", _
                                                           "Shz8PerFh22", _
                                                           "ShzKanpuOmote", _
                                                           "ShzKanpuUra"}
                        ElseIf kingaku8 <= 0 Then
                            reportListTemp = New String() {"Shz8PerShinI", _
                                                           "Shz8PerFh1", _
                                                           "Shz8PerFh22"}
                        End If
                    End If
                Else
                    If optDirectPrint.Checked = True Then
                        reportListTemp = New String() {"Shz8PerShinI"}
                    End If
                End If
            End If
        Else
            '法人の場合、グループリストを設定する
            Dim ocrSenyoFlag As String = NStr(CType(DataHolder, GeneralDataHolder).GeneralData(0))

            ' For corporate data the list is built step by step; ocrSenyoFlag, taken from the
            ' first general value in DataHolder, adds a Koj report whenever it is anything other
            ' than "0".
            Dim reportList As New List(Of String)

            If kazeiKbn.Equals("1") Then
                'リストに帳票名を追加する
                reportList.Add("Shz8PerShinK")
                If optDirectPrint.Checked = False Then
                    If fuhyoKbn.Equals("0") Then
                        reportList.Add("Shz8PerFh5")
                    Else
                        ' Any fuhyoKbn other than "0" gets the Fh4/Fh52 set here, but below, a Koj
                        ' report is added only for "0" or "1".
                        reportList.AddRange(New String() {"Shz8PerFh4", _
                                                          "Shz8PerFh52P1", _
                                                          "Shz8PerFh52P2"})
                    End If

                    If Not ocrSenyoFlag.Equals("0") Then
                        If fuhyoKbn.Equals("0") Then
                            ' fuhyoKbn "0" selects the ShzV272 Koj report and "1" selects the
                            ' Shz8Per one, matching the Fh5 and Fh4 families above.
                            reportList.Add("ShzV272Koj")
                        ElseIf fuhyoKbn.Equals("1") Then
                            reportList.Add("Shz8PerKoj")
                        End If
                    End If


                End If

            ElseIf kazeiKbn.Equals("0") OrElse kazeiKbn.Equals("2") Then
                '還付になる金額が０円や、マイナスのとき、還付用の書類を追加しない
                reportList.Add("Shz8PerShinI")
                If optDirectPrint.Checked = False Then
                    If fuhyoKbn.Equals("0") Then
                        reportList.Add("Shz8PerFh2")
                    Else
                        reportList.AddRange(New String() {"Shz8PerFh1", _
                                                          "Shz8PerFh22"})
                    End If

                    If Not ocrSenyoFlag.Equals("0") Then
                        If fuhyoKbn.Equals("0") Then
                            reportList.Add("ShzV272Koj")
                        ElseIf fuhyoKbn.Equals("1") Then
                            reportList.Add("Shz8PerKoj")
                        End If
                    End If

                    ' Unlike the non-corporate path, the Kanpu pair is added only when direct
                    ' print is off, after any Koj report; kingaku8 = 1 adds both, while 0 or 0.5
                    ' adds neither.
                    If 1 <= kingaku8 Then
                        reportList.AddRange(New String() {"ShzKanpuOmote", "ShzKanpuUra"})
                    End If
                End If
            End If

            ' A kazeiKbn outside "0" to "2" yields an empty array here, not Nothing as in the
            ' non-corporate path.
            reportListTemp = reportList.ToArray
        End If

        'レポートリストを設定
        GetReportList(reportListTemp)

    End Sub

    ''' <summary>
    ''' 課税売上高メッセージの表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Function ShowKazeiUriageDakaMessage() As DialogResult

        '一般課税で申告する場合、課税売上高が１千万円以下であれば警告メッセージを表示
        If kazeiKbn.Equals("0") OrElse kazeiKbn.Equals("2") Then
            ' Reads the shared dataset, so this must run before the Activated handler disposes it.
            Dim shz8PerShinkokushoIppanRow As Shz8perShinkokushoIppanData.T_Shz8perShinkokushoIppanRow = _
                shz8PerTeiOutDS.Shz8perShinkokushoIppan.T_Shz8perShinkokushoIppan(0)

            ' The amount goes through ShzNullReplace.NDec before the comparison; 10,000,000 shows
            ' Chk1, while 10,000,001 shows nothing and the default DialogResult is returned.
            If 10000000 >= ShzNullReplace.NDec(shz8PerShinkokushoIppanRow.KijunkikanKazeiuriage, False) Then
                Return Jalnorex.Ixvorio.Shz.UI2005.ShzUICommon.ShowConfirmMessage(Me, "Shz_Con_K_Uriage_Chk1", "", "")
            End If

            '簡易課税の場合、課税売上高が５千万円超または１千万円以下の場合、警告メッセージを表示させる
        ElseIf kazeiKbn.Equals("1") Then
            Dim shz8PerShinkokushoKaniRow As Shz8perShinkokushoKaniData.T_Shz8perShinkokushoKaniRow = _
                shz8PerTeiOutDS.Shz8perShinkokushoKani.T_Shz8perShinkokushoKani(0)
            ' More than 50,000,000 shows Chk2 and 10,000,000 or less shows Chk1; anything in
            ' between, including exactly 50,000,000, shows no message.
            If 50000000 < ShzNullReplace.NDec(shz8PerShinkokushoKaniRow.KaniKingaku16, False) Then
                Return Jalnorex.Ixvorio.Shz.UI2005.ShzUICommon.ShowConfirmMessage(Me, "Shz_Con_K_Uriage_Chk2", "", "")
            ElseIf 10000000 >= ShzNullReplace.NDec(shz8PerShinkokushoKaniRow.KaniKingaku16, False) Then
                Return Jalnorex.Ixvorio.Shz.UI2005.ShzUICommon.ShowConfirmMessage(Me, "Shz_Con_K_Uriage_Chk1", "", "")
            End If
        End If

    End Function

#End Region

#Region " 印刷対象リストの設定 "


    ''' <summary>
    ''' 印刷対象リストの設定
    ''' </summary>
    ''' 
    Private Sub CreateReportList()

        ' レポートリストの設定
        Dim intTempClassNameOmote As String

        ' The array is sized from the view's row count, so an empty view gives an empty array and
        ' the loop body never runs.
        Dim DTPrintTaishou As DataView = ReportListSheet.DataSource

        Dim list(DTPrintTaishou.Count - 1) As PrintShijiManualSettingInfo


        For i As Integer = 0 To DTPrintTaishou.Count - 1
            'グリッドの内容を確認


            Dim Drv As DataRowView = DTPrintTaishou.Item(i)
            ' Column 0 holds the front class name, 1 the back class name, 3 the group code and 4
            ' the form name; columns 5 to 10 hold the print flags.
            intTempClassNameOmote = NStr(Drv.Item(0))

            ' Read before column 5 may be cleared below, so for every row the checked value still
            ' drives Etc1Use and the default copy count.
            Dim keyFudePrint As Boolean = NBool(Drv.Item(5))


            list(i) = New PrintShijiManualSettingInfo


            list(i).ClassNameOmote = intTempClassNameOmote
            list(i).ClassNameUra = NStr(Drv.Item(1))
            list(i).GroupCode = NStr(Drv.Item(3))
            list(i).FormName = NStr(Drv.Item(4))

            ' Only the two Shinkokusho classes keep the submission flag; for any other row the
            ' grid cell is cleared and TeishutsuUse is false.
            If Not intTempClassNameOmote.Equals(NameShz8PerShinkokushoIppanOutputEdit) AndAlso Not intTempClassNameOmote.Equals(NameShz8PerShinkokushoKaniOutputEdit) Then
                Drv.Item(5) = System.DBNull.Value
                list(i).TeishutsuUse = False
            Else
                list(i).TeishutsuUse = keyFudePrint
            End If


            list(i).JumenUse = NBool(Drv.Item(6))
            If keyFudePrint = True Then
                '一般帳票の印刷を行う場合部数１で設定
                If Drv.Item(7) Is System.DBNull.Value Then
                    ' A row marked for printing with no copy count gets 1 written back into the
                    ' grid, so the count is visible and kept.
                    Drv.Item(7) = 1
                End If
                list(i).Etc1Use = True
            Else
                list(i).Etc1Use = False
            End If

            list(i).Etc2Use = NBool(Drv.Item(8))

            list(i).HikaeUse = NBool(Drv.Item(9))     '控を印刷する
            list(i).JimushoHikaeUse = NBool(Drv.Item(10))    '事務所控を印刷する

            list(i).IsActiveReports = False 'デフォルト設定

        Next
        ' Passed as the array, with one entry per grid row in grid order.
        GetReportList(list, False) 'コンボでなくチェックリストで作成するので、False


    End Sub

#End Region

#Region "データ種類が法人用の場合、事務所控を印字するか判断する"

    ''' <summary>
    ''' データ種類が法人用の場合、事務所控を印字するか判断する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetJimushoHikaeVisible(ByVal sender As Object, ByVal e As EventArgs)

        'ＯＣＲを未選択の場合、事務所控の印刷を表示する
        If optDirectPrint.Checked = False Then
            ' Runs for corporate and non-corporate data alike, whereas Load sets this visibility
            ' only for corporate data.
            JimushoHikaeVisible = True
            'ＯＣＲを選択の場合、事務所控の印刷を表示しない
        ElseIf optDirectPrint.Checked = True Then
            JimushoHikaeVisible = False
        End If

        ' The group list depends on optDirectPrint, so it is rebuilt on every toggle; the manual
        ' setting list from CreateReportList is not rebuilt here.
        SetGroupList()

    End Sub

#End Region

End Class
