' Print-instruction form that builds its report list from the client's settings and prints the
' selected reports on F9. Load fetches the data once and copies the classification codes from the
' first row of several tables into fields. It then builds the report code list from those fields
' and the output option, and for one classification also writes per-report grid settings. On the
' first Activated event, a confirmation may be shown based on sales amounts, after which the
' loaded data is disposed. F9 therefore fetches the data again, runs the general or simple
' calculation on it, and hands all twenty-one edit names to the base class to print.
Option Strict On

Imports System.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005

''' <summary>
''' 帳票出力情報
''' </summary>
''' <remarks></remarks>
Public Class frmShz6ShuTeiOut
    Inherits frmFwkPrintShijiBase

#Region "定数・変数宣言"

    ''' <summary>
    ''' These twenty-one edit class names are each passed to PrintInfo.Add in F9 with the same
    ''' dataset. CreateReportList also compares grid column 0 against the two 申告書 names declared
    ''' below.
    ''' </summary>
    Private Const NameShzKanpuMeisaiOmoteOutputEdit As String = "ShzKanpuMeisaiOmoteOutputEdit" '控除項目明細書（表）
    Private Const NameShzKanpuMeisaiUraOutputEdit As String = "ShzKanpuMeisaiUraOutputEdit" '控除項目明細書（裏）
    Private Const NameShz8PerFuhyo1OutputEdit As String = "Shz8PerFuhyo1OutputEdit" '8per付票1
    Private Const NameShz8PerFuhyo2OutputEdit As String = "Shz8PerFuhyo2OutputEdit" '8per付票2
    Private Const NameShz8PerFuhyo22OutputEdit As String = "Shz8PerFuhyo22OutputEdit" '8per付票2-2
    Private Const NameShz8PerKazeiKeisanJigyoOutputEdit As String = "Shz8PerKazeiKeisanJigyoOutputEdit" '課税標準額に対する消費税額計算表（事業）兼特別控除（8per）
    Private Const NameShz8PerKazeiKeisanNogyoOutputEdit As String = "Shz8PerKazeiKeisanNogyoOutputEdit" '課税標準額に対する消費税額計算表（農業）兼特別控除（8per）
    Private Const NameShz8PerKazeiKeisanFudosanOutputEdit As String = "Shz8PerKazeiKeisanFudosanOutputEdit" '課税標準額に対する消費税額計算表（不動産）兼特別控除（8per）
    Private Const NameShz8PerKazeiUriageOutputEdit As String = "Shz8PerKazeiUriageOutputEdit" '課税売上に係る消費税額の計算表（8per）
    Private Const NameShz8PerKazeiShiireOutputEdit As String = "Shz8PerKazeiShiireOutputEdit" '課税仕入れ等に係る消費税額の計算表（8per）
    Private Const NameShz6ShuFuhyo4OutputEdit As String = "Shz6ShuFuhyo4OutputEdit" '付票4
    Private Const NameShz6ShuFuhyo5OutputEdit As String = "Shz6ShuFuhyo5OutputEdit" '付票5
    Private Const NameShz6ShuFuhyo521OutputEdit As String = "Shz6ShuFuhyo521OutputEdit" '付票５-2-1
    Private Const NameShz6ShuFuhyo522OutputEdit As String = "Shz6ShuFuhyo522OutputEdit"
    Private Const NameShz6ShuShinkokushoIppanOutputEdit As String = "Shz6ShuShinkokushoIppanOutputEdit"
    Private Const NameShz6ShuShinkokushoKaniOutputEdit As String = "Shz6ShuShinkokushoKaniOutputEdit"
    Private Const NameShzV272KazeiKeisanJigyoOutputEdit As String = "ShzV272KazeiKeisanJigyoOutputEdit" '特別控除（事業）課税標準額に対する消費税額計算表（付表）
    Private Const NameShzV272KazeiKeisanNogyoOutputEdit As String = "ShzV272KazeiKeisanNogyoOutputEdit" '特別控除（農業）課税標準額に対する消費税額計算表（付表）
    Private Const NameShzV272KazeiKeisanFudosanOutputEdit As String = "ShzV272KazeiKeisanFudosanOutputEdit" '特別控除（不動産）課税標準額に対する消費税額計算表（付表）
    Private Const NameShzV272KazeiUriageOutputEdit As String = "ShzV272KazeiUriageOutputEdit" '課税売上(0)(付表）
    Private Const NameShzV272KazeiShiireOutputEdit As String = "ShzV272KazeiShiireOutputEdit" '課税仕入れ等(0)（付表）

    ''' <summary>
    ''' Filled in Load and read by ShowKazeiUriageDakaMessage on first activation, then disposed and
    ''' set to Nothing. Nothing after activation may read it, which is why F9 loads its own copy.
    ''' </summary>
    Private m_Shz6ShuTeiOutResult As Shz6ShuTeiOutResultData
    ''' <summary>
    ''' Compared against "0", "1" and "2" throughout. "0" and "2" take the 一般 path and "1" takes the
    ''' 簡易 path; any other value falls through every branch.
    ''' </summary>
    Private m_KazeiKbn As String
    Private m_HojinKojinKbn As Boolean
    Private m_FuhyoYoshikiKbn As String
    ''' <summary>
    ''' Only used in SetGroupList, where a value of 1 or more adds the two 控除項目明細書 codes to the
    ''' list.
    ''' </summary>
    Private m_IppanKingaku8 As Decimal

    ''' <summary>
    ''' Makes the Activated work run once, because Activated fires again every time the form regains
    ''' focus.
    ''' </summary>
    Private m_IsLoadCheckFlg As Boolean = False

#End Region

#Region "画面イベント"
    ''' <summary>
    ''' フォームロード時に実行する処理です。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmShz6ShuTeiOut_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each field is read from row 0 of its table, so an empty table throws here, and the Catch
        ' shows the error and closes the form.
        Try
            Dim MyNumberLbl As String = String.Empty

            m_Shz6ShuTeiOutResult = New Shz6ShuTeiOutBusinessLogicGW().GetData(UserContext)
            m_KazeiKbn = m_Shz6ShuTeiOutResult.ShzKomonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn
            m_HojinKojinKbn = m_Shz6ShuTeiOutResult.ShzKomonsakiInfo.M_CmmKomonsakiInfo(0).HojinKojinKbn
            m_FuhyoYoshikiKbn = m_Shz6ShuTeiOutResult.ShzBase.T_ShzBase(0).FuhyoYoshikiKbn
            m_IppanKingaku8 = m_Shz6ShuTeiOutResult.Shz8perShinkokushoIppan.T_Shz8perShinkokushoIppan(0).IppanKingaku8

            ' Must come after the fields above are set, because SetGroupList branches on all of
            ' them.
            SetGroupList()
            ' The OCR and 提出用 setup, and the per-report grid settings, apply only when
            ' m_HojinKojinKbn is False. In that case the option label also gains "又は法人番号".
            If Not m_HojinKojinKbn Then

                TeishutsuCaption = "ＯＣＲ"
                TeishutsuVisible = True
                Etc1Caption = "提出用"
                Etc1Visible = True

                ' Runs after SetGroupList and walks whatever rows ReportListSheet holds at that
                ' point.
                CreateReportList()
                MyNumberLbl = "又は法人番号"
            End If

            ' Example: KazeiKbn "1" with m_HojinKojinKbn False gives "『個人番号又は法人番号』欄が有る用紙". With
            ' m_HojinKojinKbn True, MyNumberLbl stays empty and the text is "『個人番号』欄が有る用紙".
            If m_KazeiKbn.Equals("1") Then

                optOutput1.Text = String.Format("『個人番号{0}』欄が有る用紙", MyNumberLbl)
                optOutput2.Text = String.Format("『個人番号{0}』欄が無い用紙", MyNumberLbl)
                pnl_Filler.Visible = False
            Else

                gpbNumberKbn.Visible = False
            End If

            ' Pre-fills the submission date's era and year from the current date; F9 reads this
            ' control back into reportData.
            Dim dayutil As DateUtil = New DateUtil
            Dim tmpDate As JapaneseEra = dayutil.ToJapaneseEra(DateTime.Now)

            Me.txtTeishutsuDate.cmbEra.Text = tmpDate.Era
            Me.txtTeishutsuDate.cmbYear.Text = tmpDate.Year.ToString

            ' Wired here instead of with Handles, so the handler exists only once Load has
            ' finished its setup. If Load fails before this line, the handler is never attached.
            AddHandler optDirectPrint.CheckedChanged, AddressOf optDirectPrint_CheckedChanged

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面をロードする時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            CloseMe()                                                                                       'エラーのときは、画面閉じる
        End Try
    End Sub

    ''' <summary>
    ''' フォームアクティベート実行する処理です。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmShz6ShuTeiOut_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        Try
            ' The flag is set before the check, so a second Activated during the dialog or Close
            ' does not repeat the work.
            If Not m_IsLoadCheckFlg Then
                m_IsLoadCheckFlg = True

                ' A No answer closes the form. Any other result, including DialogResult.None when
                ' no message was shown, keeps it open.
                If ShowKazeiUriageDakaMessage() = DialogResult.No Then
                    Close()
                End If

                ' Runs even after Close was requested. From here on the field is Nothing, and only
                ' F9's own fresh copy of the data is used.
                m_Shz6ShuTeiOutResult.Dispose()
                m_Shz6ShuTeiOutResult = Nothing
            End If
        Catch ex As Exception
            ' Unlike Load, a failure here only reports the error and leaves the form open.
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 『紙出力』状態変更時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optDirectPrint_CheckedChanged(sender As Object, e As EventArgs)
        Try
            ' Both states are covered, so JimushoHikaeVisible is always the inverse of
            ' optDirectPrint.Checked.
            If Not optDirectPrint.Checked Then

                JimushoHikaeVisible = True
            ElseIf optDirectPrint.Checked Then

                JimushoHikaeVisible = False
            End If

            ' Rebuilds the code list because SetGroupList adds attachment forms only when
            ' optDirectPrint is unchecked. CreateReportList is not re-run here.
            SetGroupList()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "ファンクションキー制御"


    ''' <summary>
    ''' F9：印刷処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmShz6ShuTeiOut_F9KeyDown() Handles Me.F9KeyDown
        Try
            '「提出資料出力日付」情報
            Dim reportData As New ShzReportDataHolderData
            ' The returned object replaces the one created on the line above, and the two flags
            ' are then written onto it.
            reportData = ShzUICommon.GetOutputTeishutsuDate(txtTeishutsuDate)

            'ドキュメントプロパティ用番号区分情報
            reportData.NumberKbn = optOutput1.Checked

            '項目の印刷
            reportData.PrintKbn = optKomokuPrint1.Checked

            ' Fetched again because the copy loaded in Load was disposed on first activation.
            Dim Shz6ShuTeiOutResult As Shz6ShuTeiOutResultData = New Shz6ShuTeiOutBusinessLogicGW().GetData(UserContext)
            Dim SqlDsResult As DataSet = Nothing

            ' Picks the calculation that matches the classification code. For any other code,
            ' SqlDsResult stays Nothing and is passed to every Add as it is.
            If m_KazeiKbn.Equals("0") OrElse m_KazeiKbn.Equals("2") Then

                SqlDsResult = New ShzHonsokuInputBusinessLogicGW().CalcIppanAll(UserContext, Shz6ShuTeiOutResult.GetAllDataSet)
            ElseIf m_KazeiKbn.Equals("1") Then

                SqlDsResult = New ShzKaniInputBusinessLogicGW().CalcKaniAll(UserContext, Shz6ShuTeiOutResult.GetAllDataSet)
            End If

            ' Every edit name is registered with the same dataset and reportData, whichever
            ' reports the list currently shows.
            Dim PrintInfo As New PrintShijiDataInfo
            PrintInfo.Add(NameShzKanpuMeisaiOmoteOutputEdit, SqlDsResult, reportData) '控除項目明細書（表）
            PrintInfo.Add(NameShzKanpuMeisaiUraOutputEdit, SqlDsResult, reportData) '控除項目明細書（裏）
            PrintInfo.Add(NameShz8PerFuhyo1OutputEdit, SqlDsResult, reportData) '8per付票1
            PrintInfo.Add(NameShz8PerFuhyo2OutputEdit, SqlDsResult, reportData) '8per付票2
            PrintInfo.Add(NameShz8PerFuhyo22OutputEdit, SqlDsResult, reportData) '8per付票2-2
            PrintInfo.Add(NameShz8PerKazeiKeisanJigyoOutputEdit, SqlDsResult, reportData) '課税標準額に対する消費税額計算表（事業）兼特別控除（8per）
            PrintInfo.Add(NameShz8PerKazeiKeisanNogyoOutputEdit, SqlDsResult, reportData) '課税標準額に対する消費税額計算表（農業）兼特別控除（8per）
            PrintInfo.Add(NameShz8PerKazeiKeisanFudosanOutputEdit, SqlDsResult, reportData) '課税標準額に対する消費税額計算表（不動産）兼特別控除（8per）
            PrintInfo.Add(NameShz8PerKazeiUriageOutputEdit, SqlDsResult, reportData) '課税売上に係る消費税額の計算表（8per）
            PrintInfo.Add(NameShz8PerKazeiShiireOutputEdit, SqlDsResult, reportData) '課税仕入れ等に係る消費税額の計算表（8per）
            PrintInfo.Add(NameShz6ShuFuhyo4OutputEdit, SqlDsResult, reportData) '付票4
            PrintInfo.Add(NameShz6ShuFuhyo5OutputEdit, SqlDsResult, reportData) '付票5
            PrintInfo.Add(NameShz6ShuFuhyo521OutputEdit, SqlDsResult, reportData) '付票５-2-1
            PrintInfo.Add(NameShz6ShuFuhyo522OutputEdit, SqlDsResult, reportData)
            PrintInfo.Add(NameShz6ShuShinkokushoIppanOutputEdit, SqlDsResult, reportData)
            PrintInfo.Add(NameShz6ShuShinkokushoKaniOutputEdit, SqlDsResult, reportData)
            PrintInfo.Add(NameShzV272KazeiKeisanJigyoOutputEdit, SqlDsResult, reportData) '特別控除（事業）課税標準額に対する消費税額計算表（付表）
            PrintInfo.Add(NameShzV272KazeiKeisanNogyoOutputEdit, SqlDsResult, reportData) '特別控除（農業）課税標準額に対する消費税額計算表（付表）
            PrintInfo.Add(NameShzV272KazeiKeisanFudosanOutputEdit, SqlDsResult, reportData) '特別控除（不動産）課税標準額に対する消費税額計算表（付表）
            PrintInfo.Add(NameShzV272KazeiUriageOutputEdit, SqlDsResult, reportData) '課税売上(0)(付表）
            PrintInfo.Add(NameShzV272KazeiShiireOutputEdit, SqlDsResult, reportData) '課税仕入れ等(0)（付表）

            ' Hands the complete set to the base class, which starts the report output from it.
            ReportStartCallingAuto(PrintInfo)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F12：終了処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmShz6ShuTeiOut_F12KeyDown() Handles Me.F12KeyDown
        Try
            ' Closes only this form, and SF12 below closes all forms through FormController.
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF12：全終了処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmShz6ShuTeiOut_SF12KeyDown() Handles Me.SF12KeyDown
        Try
            Framework.UI.FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "自身のメソッド"
    ''' <summary>
    ''' 帳票リストにレポート情報を設定する処理です。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetGroupList()

        ' The codes gathered here decide which reports appear in the list. With a KazeiKbn outside
        ' "0", "1" and "2", an empty array is passed.
        Dim CodeList As New List(Of String)

        If m_KazeiKbn.Equals("1") Then '簡易

            CodeList.Add("Shz6ShuShinK") '申告書（簡易）

            ' When optDirectPrint is checked, only the return code above is listed.
            If Not optDirectPrint.Checked Then '紙出力(True:紙出力,False:直接印刷)

                ' Example: FuhyoYoshikiKbn "1" lists Shz6ShuFh4, Shz6ShuFh52P1 and Shz6ShuFh52P2.
                ' If the condition below also holds, Shz8PerKoj is added, giving five codes
                ' together with Shz6ShuShinK.
                If m_FuhyoYoshikiKbn.Equals("0") Then

                    CodeList.Add("Shz6ShuFh5") '付表５
                ElseIf m_FuhyoYoshikiKbn.Equals("1") Then

                    CodeList.Add("Shz6ShuFh4") '付表4
                    CodeList.Add("Shz6ShuFh52P1") '付表５-2（1ページ）
                    CodeList.Add("Shz6ShuFh52P2") '付表５-2（2ページ）
                End If

                '個人番号カード入力または[法人番号表示する]がONの場合に個人番号カードシートを表示します。
                If m_HojinKojinKbn AndAlso "1".Equals(CType(DataHolder, GeneralDataHolder).GeneralData(0)) Then

                    If m_FuhyoYoshikiKbn.Equals("0") Then

                        CodeList.Add("ShzV272Koj") '個人番号付票（付表）
                    ElseIf m_FuhyoYoshikiKbn.Equals("1") Then

                        CodeList.Add("Shz8PerKoj") '個人番号付票
                    End If
                End If

            End If

        ElseIf m_KazeiKbn.Equals("0") OrElse m_KazeiKbn.Equals("2") Then '一般

            CodeList.Add("Shz6ShuShinI") '申告書（一般用）

            ' Same rule as the 簡易 branch: the attachment forms are added only when optDirectPrint
            ' is unchecked.
            If Not optDirectPrint.Checked Then '紙出力(True:紙出力,False:直接印刷)

                If m_FuhyoYoshikiKbn.Equals("0") Then

                    CodeList.Add("Shz8PerFh2")
                ElseIf m_FuhyoYoshikiKbn.Equals("1") Then

                    CodeList.Add("Shz8PerFh1") '8perFh1
                    CodeList.Add("Shz8PerFh22") '8perFh22
                End If

                '個人番号カード入力または[法人番号表示する]がONの場合に個人番号カードシートを表示します。
                If m_HojinKojinKbn AndAlso "1".Equals(CType(DataHolder, GeneralDataHolder).GeneralData(0)) Then

                    If m_FuhyoYoshikiKbn.Equals("0") Then

                        CodeList.Add("ShzV272Koj") '個人番号付票（付表）
                    ElseIf m_FuhyoYoshikiKbn.Equals("1") Then

                        CodeList.Add("Shz8PerKoj") '個人番号付票
                    End If
                End If

                ' Decimal comparison, so 0 or 0.5 leaves the two 控除項目明細書 codes out, while 1 or
                ' more adds them.
                If 1 <= m_IppanKingaku8 Then

                    CodeList.Add("ShzKanpuOmote") '控除項目明細書（表）
                    CodeList.Add("ShzKanpuUra") '控除項目明細書（裏）
                End If
            End If
        End If
        ' Passes the codes gathered above, in order, to the base class's GetReportList.
        GetReportList(CodeList.ToArray)
    End Sub

    ''' <summary>
    ''' 帳票リストにレポート情報を設定する処理です。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CreateReportList()

        Dim reportName As String
        Dim teishutsuUse As Boolean

        'グリッドから出力対象リストを作成する
        Dim GridDataView As DataView = DirectCast(ReportListSheet.DataSource, DataView)
        ' The array is sized to the row count. With zero rows it is empty, the loop is skipped,
        ' and an empty list is passed to GetReportList.
        Dim PrintSettingList(GridDataView.Count - 1) As Framework.Report.Engine.PrintShijiManualSettingInfo
        For index As Integer = 0 To GridDataView.Count - 1

            Dim DGitem As DataRowView = GridDataView.Item(index)

            reportName = NullReplace.NStr(DGitem.Item(0))
            ' Read before column 5 may be cleared below, so Etc1Use further down follows the
            ' original grid value even for rows whose TeishutsuUse is forced False.
            teishutsuUse = NullReplace.NBool(DGitem.Item(5))

            PrintSettingList(index) = New Framework.Report.Engine.PrintShijiManualSettingInfo

            With PrintSettingList(index)
                .ClassNameOmote = reportName
                .FormName = NullReplace.NStr(DGitem.Item(4))
                .GroupCode = NullReplace.NStr(DGitem.Item(3))

                ' Only the two 申告書 reports keep their TeishutsuUse. Every other row has column 5
                ' blanked in the grid itself and TeishutsuUse set False.
                If Not reportName.Equals(NameShz6ShuShinkokushoIppanOutputEdit) AndAlso Not reportName.Equals(NameShz6ShuShinkokushoKaniOutputEdit) Then
                    DGitem.Item(5) = DBNull.Value
                    .TeishutsuUse = False
                Else
                    .TeishutsuUse = teishutsuUse
                End If

                .JumenUse = NullReplace.NBool(DGitem.Item(6))

                ' Example: a 申告書 row with column 5 True and an empty column 7 gets 1 written into
                ' column 7 and Etc1Use True. A row with column 5 False gets Etc1Use False and
                ' column 7 is left as it is.
                If teishutsuUse Then
                    If DGitem.Item(7) Is DBNull.Value Then
                        DGitem.Item(7) = 1
                    End If
                    .Etc1Use = True
                Else
                    .Etc1Use = False
                End If

                .Etc2Use = NullReplace.NBool(DGitem.Item(8))
                .HikaeUse = NullReplace.NBool(DGitem.Item(9))
                .JimushoHikaeUse = NullReplace.NBool(DGitem.Item(10))
                .IsActiveReports = False '印刷方法　アクティブレポートフラグ
            End With

        Next

        ' Sends the per-row settings back to the base class. Each row's writes to columns 5 and 7
        ' have already been made to the grid's DataView.
        GetReportList(PrintSettingList, False)

    End Sub

    ''' <summary>
    ''' 課税売上確認メッセージを表示します
    ''' </summary>
    ''' <returns>選択ダイアログの戻り値を返します。</returns>
    ''' <remarks></remarks>
    Private Function ShowKazeiUriageDakaMessage() As DialogResult

        ' 一般 codes: a KijunkikanKazeiuriage of 10000000 or less shows Chk1, and anything larger
        ' shows nothing.
        If m_KazeiKbn.Equals("0") OrElse m_KazeiKbn.Equals("2") Then '一般

            If m_Shz6ShuTeiOutResult.Shz8perShinkokushoIppan.T_Shz8perShinkokushoIppan(0).KijunkikanKazeiuriage <= 10000000 Then

                Return ShzUICommon.ShowConfirmMessage(Me, "Shz_Con_K_Uriage_Chk1", "", "")
            End If
        ElseIf m_KazeiKbn.Equals("1") Then '簡易

            ' 簡易 codes: 5000 * 10000 is 50000000, so a KaniKingaku16 above that shows Chk2. A
            ' value of 10000000 or less shows Chk1, and a value such as 30000000 shows no message.
            If 5000 * 10000 < m_Shz6ShuTeiOutResult.Shz6ShuShinkokushoKani.T_Shz6ShuShinkokushoKani(0).KaniKingaku16 Then

                Return ShzUICommon.ShowConfirmMessage(Me, "Shz_Con_K_Uriage_Chk2", "", "")
            ElseIf m_Shz6ShuTeiOutResult.Shz6ShuShinkokushoKani.T_Shz6ShuShinkokushoKani(0).KaniKingaku16 <= 1000 * 10000 Then

                Return ShzUICommon.ShowConfirmMessage(Me, "Shz_Con_K_Uriage_Chk1", "", "")
            End If
        End If
    End Function

#End Region
End Class
