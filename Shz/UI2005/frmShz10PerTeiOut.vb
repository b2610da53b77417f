' Runs a print-instruction form. On load it takes an exclusion lock, fetches the report data
' through Shz10PerTeiOutBusinessLogicGW, works out which optional forms hold only zero amounts,
' and builds the report group list from those results. SetGroupList is the one place that turns
' the shared flags into group codes: m_KazeiKbn, m_HojinKojinKbn, the all-zero results,
' m_IsZenCyohyoHyojiFlag and the direct-print option. Load, the direct-print toggle and the
' show-all button all go through it. F9 recalculates the full data set, writes the on-screen
' options into it and passes every listed report to the print engine. On close, the CoronaKbn
' radio state held in m_SaveData is written to the database, both data sets are disposed and the
' lock is released.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Data.ExclusionResultData
Imports System.ComponentModel

''' <summary>
''' Inherits frmFwkPrintShijiBase and uses its ReportListSheet, GetReportList,
''' ReportStartCallingAuto, caption and visibility properties and function-key events. This form
''' only decides which reports appear, which sheet cells are switched off and what data they
''' receive.
''' </summary>
Public Class frmShz10PerTeiOut
    Inherits frmFwkPrintShijiBase

#Region "フィールド"
    ''' <summary>
    ''' Full data set, loaded once in Load. Later decisions read the first rows of its tables, so
    ''' code after Load assumes it is set until Closing disposes it.
    ''' </summary>
    Private m_ResultData As Shz10PerTeiOutResultData
    ''' <summary>
    ''' Compared as text. "1" selects the Kani path and "0" or "2" the Ippan path; any other value
    ''' adds no report groups and leaves the F9 data set unset.
    ''' </summary>
    Private m_KazeiKbn As String
    ''' <summary>
    ''' False and True choose the two branches of SetGroupList. They also choose which column Load
    ''' zeroes for an empty form: PrintKbnIndex for False, TeishutsupagesIndex for True.
    ''' </summary>
    Private m_HojinKojinKbn As Boolean
    Private m_KanpuOutputKbn As Boolean
    ''' <summary>
    ''' Decides the Kanpu pages together with m_KanpuOutputKbn. A value of 1 or more keeps them;
    ''' below 1 with m_KanpuOutputKbn False they are switched off and left out of the list.
    ''' </summary>
    Private m_IppanKingaku8 As Decimal
    ''' <summary>
    ''' Each KeigenTokurei flag adds its own Shz10PerTokurei group in SetGroupList. On the Kani path
    ''' only 5_1 is used.
    ''' </summary>
    Private m_KeigenTokurei5_1Kbn As Boolean
    Private m_KeigenTokurei5_2Kbn As Boolean
    Private m_KeigenTokurei5_3Kbn As Boolean
    ''' <summary>
    ''' Results of the all-zero checks, computed once in Load. True means every checked amount on
    ''' that form is zero, which keeps the form out of the list unless m_IsZenCyohyoHyojiFlag is
    ''' set.
    ''' </summary>
    Private m_Fhyo4_2AllZeroResult As Boolean
    Private m_Fhyo5_2AllZeroResult As Boolean
    Private m_Fhyo1_2AllZeroResult As Boolean
    Private m_Fhyo2_2AllZeroResult As Boolean
    ''' <summary>
    ''' These five come from IsCheckDecimalAllZero. They only matter when m_HojinKojinKbn is True
    ''' and the first GeneralData entry of DataHolder is "1".
    ''' </summary>
    Private m_Jigyo_AllZeroResult As Boolean
    Private m_Nogyo_AllZeroResult As Boolean
    Private m_Fudosan_AllZeroResult As Boolean
    Private m_Uriage_AllZeroResult As Boolean
    Private m_Shiire_AllZeroResult As Boolean
    ''' <summary>
    ''' Starts True so the first SetGroupList call in Load lists every candidate. Load then clears
    ''' it, and the show-all button sets it again.
    ''' </summary>
    Private m_IsZenCyohyoHyojiFlag As Boolean = True
    ''' <summary>
    ''' Limits the ShowKazeiUriageDakaMessage confirmation in Activated to the first activation.
    ''' </summary>
    Private m_IsLoadCheckFlg As Boolean = False
    ''' <summary>
    ''' Holds only the tables merged in ShowCoronaKbn. SetDBData sends exactly this object on close,
    ''' so nothing else in m_ResultData is saved from this form.
    ''' </summary>
    Private m_SaveData As New Shz10PerTeiOutResultData
    ''' <summary>
    ''' Filled in RegistExclusion and reused unchanged by ReleaseExclusion, so one GUID identifies
    ''' the lock for both registering and releasing.
    ''' </summary>
    Private exParam As ExclusionParameters
    ''' <summary>
    ''' Set by RegistExclusion when the lock is refused. Load then closes the form, and Closing
    ''' skips the save.
    ''' </summary>
    Private IsExclusionError As Boolean = False
#End Region

#Region "イベント"

    ''' <summary>
    ''' フォームロード時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmShz10PerTeiOut_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Order matters here. The lock is taken before any data is read, and the all-zero results
        ' must exist before either SetGroupList call. The sheet cells are adjusted between the
        ' show-all listing and the filtered one.
        Dim nowEra As JapaneseEra
        Try
            '排他処理
            Me.RegistExclusion()
            '排他エラーなら閉じる
            If IsExclusionError Then
                ' Return skips all loading, so m_ResultData stays Nothing for the rest of this
                ' form's life.
                Me.CloseMe()
                Return
            End If

            Dim bl As New Shz10PerTeiOutBusinessLogicGW
            'データ取得
            Me.m_ResultData = bl.GetData(UserContext)
            ' Each value here is taken from row 0 of its table. Each table must therefore hold at
            ' least one row, or the indexer throws and the Catch closes the form.
            Me.m_KazeiKbn = m_ResultData.ShzKomonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn
            Me.m_HojinKojinKbn = m_ResultData.ShzKomonsakiInfo.M_CmmKomonsakiInfo(0).HojinKojinKbn
            Me.m_KanpuOutputKbn = m_ResultData.ShzBase.T_ShzBase(0).KanpuOutputKbn
            ' Read from the Ippan table even when m_KazeiKbn is "1", so that table also needs a
            ' first row on the Kani path.
            Me.m_IppanKingaku8 = m_ResultData.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0).IppanKingaku8
            Me.m_KeigenTokurei5_1Kbn = m_ResultData.ShzBase.T_ShzBase(0).KeigenTokurei5_1Kbn
            Me.m_KeigenTokurei5_2Kbn = m_ResultData.ShzBase.T_ShzBase(0).KeigenTokurei5_2Kbn
            Me.m_KeigenTokurei5_3Kbn = m_ResultData.ShzBase.T_ShzBase(0).KeigenTokurei5_3Kbn

            'リスト出力対象帳票がすべて未入力かどうかを判断
            Me.m_Fhyo4_2AllZeroResult = IsCheckCyohyoAllZero("Fhyo4_2")
            ' Each check reads only the stored amounts, not anything on screen, so the results
            ' stay fixed until the form is opened again.
            Me.m_Fhyo5_2AllZeroResult = IsCheckCyohyoAllZero("Fhyo5_2")
            Me.m_Fhyo1_2AllZeroResult = IsCheckCyohyoAllZero("Fhyo1_2")
            Me.m_Fhyo2_2AllZeroResult = IsCheckCyohyoAllZero("Fhyo2_2")
            Me.m_Jigyo_AllZeroResult = IsCheckDecimalAllZero("KazeiJigyo")
            Me.m_Nogyo_AllZeroResult = IsCheckDecimalAllZero("KazeiNogyo")
            Me.m_Fudosan_AllZeroResult = IsCheckDecimalAllZero("KazeiFudosan")
            Me.m_Uriage_AllZeroResult = IsCheckDecimalAllZero("KazeiUriage")
            Me.m_Shiire_AllZeroResult = IsCheckDecimalAllZero("KazeiShiire")


            'グループリスト
            SetGroupList()

            ' Copies the tables needed for saving into m_SaveData and sets the CoronaKbn radio
            ' buttons. It must run before any save, because SetDBData writes only m_SaveData.
            Call ShowCoronaKbn()

            '提出ボタンのキャプションを書き換える
            If Me.m_HojinKojinKbn = False Then
                ' Only when m_HojinKojinKbn is False does Load relabel these buttons and build the
                ' manual settings through CreateReportList. The True case keeps the base form's
                ' settings.
                Me.TeishutsuCaption = "ＯＣＲ"
                Me.TeishutsuVisible = True
                Me.Etc1Caption = "提出用"
                Me.Etc1Visible = True
                'コンボリストの作成
                Call Me.CreateReportList()
            End If

            ' The first SetGroupList call ran with m_IsZenCyohyoHyojiFlag still True, so every
            ' candidate is listed while these cells are changed. For an empty form, the print
            ' column chosen by m_HojinKojinKbn and its Teishutsu and Jumen columns are set to 0.
            If m_Fhyo4_2AllZeroResult = True Then
                If m_HojinKojinKbn = False Then
                    Me.ReportListSheet("Shz10PerFuhyo42KaniOutputEdit", ColumnShurui.PrintKbnIndex) = 0 '印字区分
                Else
                    Me.ReportListSheet("Shz10PerFuhyo42KaniOutputEdit", ColumnShurui.TeishutsupagesIndex) = 0 '様式
                End If
                Me.ReportListSheet("Shz10PerFuhyo42KaniOutputEdit", ColumnShurui.TeishutsuIndex) = 0 '提出
                Me.ReportListSheet("Shz10PerFuhyo42KaniOutputEdit", ColumnShurui.JumenIndex) = 0 '住面

            End If

            ' Fhyo5_2 covers two sheet rows, 521 and 522, and both are switched off together.
            If m_Fhyo5_2AllZeroResult = True Then
                If m_HojinKojinKbn = False Then
                    Me.ReportListSheet("Shz10PerFuhyo521KaniOutputEdit", ColumnShurui.PrintKbnIndex) = 0 '印字区分
                    Me.ReportListSheet("Shz10PerFuhyo522KaniOutputEdit", ColumnShurui.PrintKbnIndex) = 0 '印字区分
                Else
                    Me.ReportListSheet("Shz10PerFuhyo521KaniOutputEdit", ColumnShurui.TeishutsupagesIndex) = 0 '様式
                    Me.ReportListSheet("Shz10PerFuhyo522KaniOutputEdit", ColumnShurui.TeishutsupagesIndex) = 0 '様式
                End If
                Me.ReportListSheet("Shz10PerFuhyo521KaniOutputEdit", ColumnShurui.TeishutsuIndex) = 0 '提出
                Me.ReportListSheet("Shz10PerFuhyo521KaniOutputEdit", ColumnShurui.JumenIndex) = 0 '住面
                Me.ReportListSheet("Shz10PerFuhyo522KaniOutputEdit", ColumnShurui.TeishutsuIndex) = 0 '提出
                Me.ReportListSheet("Shz10PerFuhyo522KaniOutputEdit", ColumnShurui.JumenIndex) = 0 '住面
            End If

            If m_Fhyo1_2AllZeroResult = True Then
                If m_HojinKojinKbn = False Then
                    Me.ReportListSheet("Shz10PerFuhyo12IppanOutputEdit", ColumnShurui.PrintKbnIndex) = 0 '印字区分
                Else
                    Me.ReportListSheet("Shz10PerFuhyo12IppanOutputEdit", ColumnShurui.TeishutsupagesIndex) = 0 '様式
                End If
                Me.ReportListSheet("Shz10PerFuhyo12IppanOutputEdit", ColumnShurui.TeishutsuIndex) = 0 '提出
                Me.ReportListSheet("Shz10PerFuhyo12IppanOutputEdit", ColumnShurui.JumenIndex) = 0 '住面
            End If

            If m_Fhyo2_2AllZeroResult = True Then
                If m_HojinKojinKbn = False Then
                    Me.ReportListSheet("Shz10PerFuhyo22IppanOutputEdit", ColumnShurui.PrintKbnIndex) = 0 '印字区分
                Else
                    Me.ReportListSheet("Shz10PerFuhyo22IppanOutputEdit", ColumnShurui.TeishutsupagesIndex) = 0 '様式
                End If
                Me.ReportListSheet("Shz10PerFuhyo22IppanOutputEdit", ColumnShurui.TeishutsuIndex) = 0 '提出
                Me.ReportListSheet("Shz10PerFuhyo22IppanOutputEdit", ColumnShurui.JumenIndex) = 0 '住面
            End If

            ' The five Kazei forms always use TeishutsupagesIndex with no m_HojinKojinKbn branch.
            ' SetGroupList lists them only when m_HojinKojinKbn is True.
            If m_Jigyo_AllZeroResult = True Then
                Me.ReportListSheet("Shz10PerKazeiJigyoOutputEdit", ColumnShurui.TeishutsupagesIndex) = 0 '様式
                Me.ReportListSheet("Shz10PerKazeiJigyoOutputEdit", ColumnShurui.TeishutsuIndex) = 0 '提出
                Me.ReportListSheet("Shz10PerKazeiJigyoOutputEdit", ColumnShurui.JumenIndex) = 0 '住面
            End If

            If m_Nogyo_AllZeroResult = True Then
                Me.ReportListSheet("Shz10PerKazeiNogyoOutputEdit", ColumnShurui.TeishutsupagesIndex) = 0 '様式
                Me.ReportListSheet("Shz10PerKazeiNogyoOutputEdit", ColumnShurui.TeishutsuIndex) = 0 '提出
                Me.ReportListSheet("Shz10PerKazeiNogyoOutputEdit", ColumnShurui.JumenIndex) = 0 '住面
            End If

            If m_Fudosan_AllZeroResult = True Then
                Me.ReportListSheet("Shz10PerKazeiFudosanOutputEdit", ColumnShurui.TeishutsupagesIndex) = 0 '様式
                Me.ReportListSheet("Shz10PerKazeiFudosanOutputEdit", ColumnShurui.TeishutsuIndex) = 0 '提出
                Me.ReportListSheet("Shz10PerKazeiFudosanOutputEdit", ColumnShurui.JumenIndex) = 0 '住面
            End If

            If m_Uriage_AllZeroResult = True Then
                Me.ReportListSheet("Shz10PerKazeiUriageOutputEdit", ColumnShurui.TeishutsupagesIndex) = 0 '様式
                Me.ReportListSheet("Shz10PerKazeiUriageOutputEdit", ColumnShurui.TeishutsuIndex) = 0 '提出
                Me.ReportListSheet("Shz10PerKazeiUriageOutputEdit", ColumnShurui.JumenIndex) = 0 '住面
            End If

            If m_Shiire_AllZeroResult = True Then
                Me.ReportListSheet("Shz10PerKazeiShiireOutputEdit", ColumnShurui.TeishutsupagesIndex) = 0 '様式
                Me.ReportListSheet("Shz10PerKazeiShiireOutputEdit", ColumnShurui.TeishutsuIndex) = 0 '提出
                Me.ReportListSheet("Shz10PerKazeiShiireOutputEdit", ColumnShurui.JumenIndex) = 0 '住面
            End If

            ' Mirrors the Kanpu test in SetGroupList. With m_KanpuOutputKbn False, an
            ' m_IppanKingaku8 of 0 switches both pages off, while a value of 1 leaves them on.
            If m_KanpuOutputKbn = False And m_IppanKingaku8 < 1 Then
                If m_HojinKojinKbn = False Then
                    Me.ReportListSheet("ShzKanpuMeisaiOmoteOutputEdit", ColumnShurui.PrintKbnIndex) = 0 '印字区分
                    Me.ReportListSheet("ShzKanpuMeisaiUraOutputEdit", ColumnShurui.PrintKbnIndex) = 0 '印字区分
                Else
                    Me.ReportListSheet("ShzKanpuMeisaiOmoteOutputEdit", ColumnShurui.TeishutsupagesIndex) = 0 '様式
                    Me.ReportListSheet("ShzKanpuMeisaiUraOutputEdit", ColumnShurui.TeishutsupagesIndex) = 0 '様式
                End If
                Me.ReportListSheet("ShzKanpuMeisaiOmoteOutputEdit", ColumnShurui.TeishutsuIndex) = 0 '提出
                Me.ReportListSheet("ShzKanpuMeisaiOmoteOutputEdit", ColumnShurui.JumenIndex) = 0 '住面
                Me.ReportListSheet("ShzKanpuMeisaiUraOutputEdit", ColumnShurui.TeishutsuIndex) = 0 '提出
                Me.ReportListSheet("ShzKanpuMeisaiUraOutputEdit", ColumnShurui.JumenIndex) = 0 '住面
            End If

            ' From here on, empty forms stay out of the list until the show-all button sets the
            ' flag again.
            m_IsZenCyohyoHyojiFlag = False

            'グループリスト
            SetGroupList()

            ' When m_HojinKojinKbn is True, the MyNumber panel stays usable only if ParentKbn
            ' reads True. Otherwise, and always when m_HojinKojinKbn is False, output is forced to
            ' optNotOutput, which F9 turns into code "0".
            If m_HojinKojinKbn = True Then
                Me.IsMyNumberKbn = True
                Me.lblCyukibun.Visible = True
                If NullReplace.NBool(m_ResultData.ShzKomonsakiInfo.M_CmmKomonsakiInfo(0).ParentKbn) = False Then
                    'コンボをとじる
                    '「しない」にセットする。
                    Me.pnlMyNumber.Enabled = False
                    Me.optNotOutput.Checked = True
                End If
            Else
                Me.IsMyNumberKbn = False
                Me.optNotOutput.Checked = True
                Me.lblCyukibun.Visible = False

            End If
            '提出年月日
            Dim du As New DateUtil
            '現在日付を取得
            nowEra = du.ToJapaneseEra(DateTime.Now)
            ' Only the era and year of the submission date are filled in, both from today's date
            ' converted by DateUtil.
            Me.txtTeishutsuDate.cmbEra.Text = nowEra.Era
            Me.txtTeishutsuDate.cmbYear.Text = nowEra.Year.ToString
            ' Attached last, so direct-print changes rebuild the group list only after loading has
            ' finished.
            AddHandler optDirectPrint.CheckedChanged, AddressOf optDirectPrint_CheckedChanged


        Catch ex As Exception
            ' Any failure above, including a missing first row, shows the error and closes the
            ' form.
            UIUtil.ShowErrorMessage("画面をロードする時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Me.CloseMe()
        End Try
    End Sub

    Private Sub frmShz10PerTeiOut_Activated(sender As Object, e As EventArgs) Handles Me.Activated

        Try
            ' Activated fires each time the form regains focus, so the flag limits the
            ' confirmation to the first time. Answering No closes the form, which runs Closing and
            ' with it the save and the lock release.
            If m_IsLoadCheckFlg = False Then
                m_IsLoadCheckFlg = True
                If ShowKazeiUriageDakaMessage() = DialogResult.No Then
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    Private Sub optDirectPrint_CheckedChanged(sender As Object, e As EventArgs)
        Try
            ' With direct print on, JimushoHikae is hidden and SetGroupList keeps only the two
            ' leading groups of each branch; turning it off restores both.
            If Me.optDirectPrint.Checked = False Then
                Me.JimushoHikaeVisible = True
            Else
                If Me.optDirectPrint.Checked = True Then
                    Me.JimushoHikaeVisible = False
                End If
            End If
            'グループリスト項目をセット
            Me.SetGroupList()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    Private Sub btnZenCyohyoHyoji_Click(sender As Object, e As EventArgs) Handles btnZenCyohyoHyoji.Click
        ' The flag stays set for the rest of the form's life, since only Load clears it. Every
        ' candidate group is listed again, empty ones included.
        m_IsZenCyohyoHyojiFlag = True
        'グループリスト
        SetGroupList()
    End Sub

    Private Sub frmShz10PerTeiOut_F9KeyDown() Handles Me.F9KeyDown
        Try
            '単一帳票印刷時のバリデーション処理
            Me.Validate()

            Dim reportList As PrintShijiDataInfo
            Dim singlereportData As New Data2005.ShzReportDataHolderData
            Dim dataSet1 As System.Data.DataSet = Nothing
            Dim i As Integer


            '提出年月日をセット
            singlereportData = ShzUICommon.GetOutputTeishutsuDate(txtTeishutsuDate)

            ' "0" and "2" recalculate through CalcIppanAll and "1" through CalcKaniAll, each from
            ' the full data set of m_ResultData. Any other value leaves dataSet1 Nothing, so the
            ' next table access throws into the Catch.
            If Me.m_KazeiKbn.Equals("0") OrElse Me.m_KazeiKbn.Equals("2") Then
                '一般・特定
                dataSet1 = New ShzHonsokuInputBusinessLogicGW().CalcIppanAll(UserContext, m_ResultData.GetAllDataSet)
            ElseIf Me.m_KazeiKbn.Equals("1") Then
                '簡易
                dataSet1 = New ShzKaniInputBusinessLogicGW().CalcKaniAll(UserContext, m_ResultData.GetAllDataSet)
            End If

            Dim CoronaKbn As String
            If m_KazeiKbn.Equals("1") Then
                ' The Yes radio state is written into row 0 of the recalculated data set for
                ' printing only. m_SaveData is updated separately, when the form closes.
                dataSet1.Tables("T_Shz10PerShinkokushoKani").Rows(0)("CoronaKbn") = Me.optNewCoronaKigenEnchoYes.Checked
            Else
                dataSet1.Tables("T_Shz10PerShinkokushoIppan").Rows(0)("CoronaKbn") = Me.optNewCoronaKigenEnchoYes.Checked
            End If

            ' The local CoronaKbn carries the MyNumber option code passed to GetOutputMyNumber:
            ' "0" for optNotOutput, "1" for optOutput and "2" for the remaining option.
            If Me.optNotOutput.Checked = True Then
                CoronaKbn = "0"
            ElseIf Me.optOutput.Checked = True Then
                CoronaKbn = "1"
            Else
                CoronaKbn = "2"
            End If

            'マイナンバー印字
            'マイナンバー印字区分をセット
            singlereportData.MyNumber = ShzUICommon.GetOutputMyNumber(UserContext, CoronaKbn, dataSet1.Tables("M_CmmKomonsakiInfo"),
                                                                      ShzUICommon.CheckOutputHojinNumber(dataSet1))


            '項目印刷区分反映
            singlereportData.PrintKbn = Me.optKomokuPrint1.Checked

            ' Each row of ReportListSheet is added by its column 0 value, and all rows share one
            ' data set and one holder. The loop does no filtering of its own.
            reportList = New PrintShijiDataInfo
            For i = 0 To Me.ReportListSheet.MaxRows - 1
                Call reportList.Add(NullReplace.NStr(Me.ReportListSheet.Item(0, i).Value), dataSet1, singlereportData)
            Next

            Call ReportStartCallingAuto(reportList)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F12キー押下時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmShz10PerTeiOut_F12KeyDown() Handles Me.F12KeyDown
        Try
            ' Closing runs the save, disposal and lock release.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' シフトキー押下時にSF12キーの処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmShz10PerTeiOut_SF12KeyDown() Handles Me.SF12KeyDown
        Try
            'すべて閉じる
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' FormClosingイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmShz10PerTeiOut_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        ' Return inside Try still runs Finally. After an exclusion error the data sets are still
        ' disposed and ReleaseExclusion still runs; only the save is skipped.
        Try
            '排他エラーなら何もしない
            If Me.IsExclusionError Then
                Return
            End If
            'DB登録
            Me.SetDBData()
        Catch ex As Exception
            ' A failed save is reported without the exception details, and closing carries on.
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            Me.m_SaveData.Dispose()
            Me.m_SaveData = Nothing
            ' m_ResultData is Nothing when Load returned early after the lock was refused, hence
            ' this check.
            If Me.m_ResultData IsNot Nothing Then
                Me.m_ResultData.Dispose()
                Me.m_ResultData = Nothing
            End If
            '排他制御
            Me.ReleaseExclusion()
        End Try

    End Sub

#End Region

#Region "メソッド"

    ''' <summary>
    ''' グループリスト設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetGroupList()
        ' Builds group codes in a fixed order and passes them to GetReportList. For example, with
        ' m_KazeiKbn "1", the flag False, Fhyo4_2 all zero and Fhyo5_2 not, the list is
        ' Shz10PerShinK, Shz10PerKazeiH, Shz10PerF41, Shz10PerF51P1, Shz10PerF51P2, Shz10PerF52P1
        ' and Shz10PerF52P2. Shz10PerTokurei1 is added after them when its flag is set.
        Dim dataList As New List(Of String)

        ' The two m_HojinKojinKbn branches differ only in the five Kazei groups. Those appear only
        ' when m_HojinKojinKbn is True and honhuToho is "1".
        If m_HojinKojinKbn = False Then
            '法人
            If Me.m_KazeiKbn.Equals("1") Then
                '簡易
                dataList.Add("Shz10PerShinK")
                dataList.Add("Shz10PerKazeiH")
                ' With direct print on, only the two leading groups are listed.
                If Me.optDirectPrint.Checked = False Then
                    dataList.Add("Shz10PerF41")
                    ' Rule for each _2 form: listed when showing all, or when its all-zero result
                    ' was False.
                    If m_IsZenCyohyoHyojiFlag = True OrElse Not (m_Fhyo4_2AllZeroResult) Then
                        dataList.Add("Shz10PerF42")
                    End If
                    dataList.Add("Shz10PerF51P1")
                    dataList.Add("Shz10PerF51P2")
                    If m_IsZenCyohyoHyojiFlag = True OrElse Not (m_Fhyo5_2AllZeroResult) Then
                        dataList.Add("Shz10PerF52P1")
                        dataList.Add("Shz10PerF52P2")
                    End If
                    If m_KeigenTokurei5_1Kbn = True Then
                        dataList.Add("Shz10PerTokurei1")
                    End If
                End If
            ElseIf Me.m_KazeiKbn.Equals("0") OrElse Me.m_KazeiKbn.Equals("2") Then
                '一般・特定
                dataList.Add("Shz10PerShinI")
                dataList.Add("Shz10PerKazeiH")
                If Me.optDirectPrint.Checked = False Then
                    dataList.Add("Shz10PerF11")
                    If m_IsZenCyohyoHyojiFlag = True OrElse Not (m_Fhyo1_2AllZeroResult) Then
                        dataList.Add("Shz10PerF12")
                    End If
                    dataList.Add("Shz10PerF21")
                    If m_IsZenCyohyoHyojiFlag = True OrElse Not (m_Fhyo2_2AllZeroResult) Then
                        dataList.Add("Shz10PerF22")
                    End If
                    If m_KeigenTokurei5_1Kbn = True Then
                        dataList.Add("Shz10PerTokurei1")
                    End If
                    If m_KeigenTokurei5_2Kbn = True Then
                        dataList.Add("Shz10PerTokurei2")
                    End If
                    If m_KeigenTokurei5_3Kbn = True Then
                        dataList.Add("Shz10PerTokurei3")
                    End If
                    ' Mirrors the switch-off test in Load. The pages are listed when
                    ' m_KanpuOutputKbn is True, when showing all, or when m_IppanKingaku8 is at
                    ' least 1; a value of 0.5 with m_KanpuOutputKbn False leaves both pages out.
                    If m_KanpuOutputKbn = True OrElse m_IsZenCyohyoHyojiFlag = True OrElse 1 <= m_IppanKingaku8 Then
                        dataList.Add("ShzKanpuOmote")
                        dataList.Add("ShzKanpuUra")
                    End If
                End If
            End If
            '個人
        ElseIf m_HojinKojinKbn = True Then
            ' Read on every call from the first GeneralData entry of DataHolder, and only the text
            ' "1" enables the Kazei groups. CType throws if DataHolder is not a GeneralDataHolder.
            Dim honhuToho As String = NullReplace.NStr(CType(Me.DataHolder, GeneralDataHolder).GeneralData(0))
            If Me.m_KazeiKbn.Equals("1") Then
                '簡易
                dataList.Add("Shz10PerShinK")
                dataList.Add("Shz10PerKazeiH")
                If Me.optDirectPrint.Checked = False Then
                    dataList.Add("Shz10PerF41")
                    If m_IsZenCyohyoHyojiFlag = True OrElse Not (m_Fhyo4_2AllZeroResult) Then
                        dataList.Add("Shz10PerF42")
                    End If
                    dataList.Add("Shz10PerF51P1")
                    dataList.Add("Shz10PerF51P2")
                    If m_IsZenCyohyoHyojiFlag = True OrElse Not (m_Fhyo5_2AllZeroResult) Then
                        dataList.Add("Shz10PerF52P1")
                        dataList.Add("Shz10PerF52P2")
                    End If
                    If honhuToho.Equals("1") Then
                        ' Each Kazei group follows the same rule as the _2 forms: listed when the
                        ' flag is True or its IsCheckDecimalAllZero result was False.
                        If m_IsZenCyohyoHyojiFlag = True OrElse Not (m_Jigyo_AllZeroResult) Then
                            dataList.Add("Shz10PerKojJ")
                        End If
                        If m_IsZenCyohyoHyojiFlag = True OrElse Not (m_Nogyo_AllZeroResult) Then
                            dataList.Add("Shz10PerKojN")
                        End If
                        If m_IsZenCyohyoHyojiFlag = True OrElse Not (m_Fudosan_AllZeroResult) Then
                            dataList.Add("Shz10PerKojF")
                        End If
                        If m_IsZenCyohyoHyojiFlag = True OrElse Not (m_Uriage_AllZeroResult) Then
                            dataList.Add("Shz10PerKojU")
                        End If
                        If m_IsZenCyohyoHyojiFlag = True OrElse Not (m_Shiire_AllZeroResult) Then
                            dataList.Add("Shz10PerKojS")
                        End If
                    End If
                    If m_KeigenTokurei5_1Kbn = True Then
                        dataList.Add("Shz10PerTokurei1")
                    End If
                End If
            ElseIf Me.m_KazeiKbn.Equals("0") OrElse Me.m_KazeiKbn.Equals("2") Then
                '一般・特定
                dataList.Add("Shz10PerShinI")
                dataList.Add("Shz10PerKazeiH")
                If Me.optDirectPrint.Checked = False Then
                    dataList.Add("Shz10PerF11")
                    If m_IsZenCyohyoHyojiFlag = True OrElse Not (m_Fhyo1_2AllZeroResult) Then
                        dataList.Add("Shz10PerF12")
                    End If
                    dataList.Add("Shz10PerF21")
                    If m_IsZenCyohyoHyojiFlag = True OrElse Not (m_Fhyo2_2AllZeroResult) Then
                        dataList.Add("Shz10PerF22")
                    End If
                    If honhuToho.Equals("1") Then
                        If m_IsZenCyohyoHyojiFlag = True OrElse Not (m_Jigyo_AllZeroResult) Then
                            dataList.Add("Shz10PerKojJ")
                        End If
                        If m_IsZenCyohyoHyojiFlag = True OrElse Not (m_Nogyo_AllZeroResult) Then
                            dataList.Add("Shz10PerKojN")
                        End If
                        If m_IsZenCyohyoHyojiFlag = True OrElse Not (m_Fudosan_AllZeroResult) Then
                            dataList.Add("Shz10PerKojF")
                        End If
                        If m_IsZenCyohyoHyojiFlag = True OrElse Not (m_Uriage_AllZeroResult) Then
                            dataList.Add("Shz10PerKojU")
                        End If
                        If m_IsZenCyohyoHyojiFlag = True OrElse Not (m_Shiire_AllZeroResult) Then
                            dataList.Add("Shz10PerKojS")
                        End If
                    End If
                    If m_KeigenTokurei5_1Kbn = True Then
                        dataList.Add("Shz10PerTokurei1")
                    End If
                    If m_KeigenTokurei5_2Kbn = True Then
                        dataList.Add("Shz10PerTokurei2")
                    End If
                    If m_KeigenTokurei5_3Kbn = True Then
                        dataList.Add("Shz10PerTokurei3")
                    End If
                    If m_KanpuOutputKbn = True OrElse m_IsZenCyohyoHyojiFlag = True OrElse 1 <= m_IppanKingaku8 Then
                        dataList.Add("ShzKanpuOmote")
                        dataList.Add("ShzKanpuUra")
                    End If
                End If

            End If
        End If


        'リストをセット
        GetReportList(dataList.ToArray)
    End Sub

    ''' <summary>
    ''' 帳票(複数)がすべて未入力（空）かどうかチェック（パーセントエリア）
    ''' </summary>
    ''' <param name="CyohyoName"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function IsCheckCyohyoAllZero(ByVal CyohyoName As String) As Boolean
        ' Checks a fixed list of amount columns in row 0 of the named table and returns False at
        ' the first column whose NDec value is not zero. For example, if Fhyo4_2Kingaku1A is 0 and
        ' Fhyo4_2Kingaku1B is 300, the loop stops at the second name and returns False.
        Dim checkAllZeroField As String() = Nothing
        Dim checkResult As Boolean = True
        Dim targetRow As DataRow = Nothing
        Dim TextField As String
        Dim i As Integer
        Select Case CyohyoName
            Case "Fhyo4_2"
                targetRow = Me.m_ResultData.Shz10PerFhyo4_2Kani.T_Shz10PerFhyo4_2Kani(0)
                ' Only these columns decide emptiness, and other columns of the row are ignored. A
                ' new amount column on a form counts only once it is added to its list here.
                checkAllZeroField = New String() {"Fhyo4_2Kingaku1A", "Fhyo4_2Kingaku1B", "Fhyo4_2Kingaku1C", _
                                                    "Fhyo4_2Kingaku1_1A", "Fhyo4_2Kingaku1_1B", "Fhyo4_2Kingaku1_1C", _
                                                    "Fhyo4_2Kingaku2A", "Fhyo4_2Kingaku2B", "Fhyo4_2Kingaku2C", _
                                                    "Fhyo4_2Kingaku3A", "Fhyo4_2Kingaku3B", "Fhyo4_2Kingaku3C", _
                                                    "Fhyo4_2Kingaku4A", "Fhyo4_2Kingaku4B", "Fhyo4_2Kingaku4C", _
                                                    "Fhyo4_2Kingaku5A", "Fhyo4_2Kingaku5B", "Fhyo4_2Kingaku5C", _
                                                    "Fhyo4_2Kingaku6A", "Fhyo4_2Kingaku6B", "Fhyo4_2Kingaku6C", _
                                                    "Fhyo4_2Kingaku7A", "Fhyo4_2Kingaku7B", "Fhyo4_2Kingaku7C", _
                                                    "Fhyo4_2Kingaku8A", "Fhyo4_2Kingaku8B", "Fhyo4_2Kingaku8C", _
                                                    "Fhyo4_2Kingaku9A", "Fhyo4_2Kingaku9B", "Fhyo4_2Kingaku9C", _
                                                    "Fhyo4_2Kingaku11B", "Fhyo4_2Kingaku11C", _
                                                    "Fhyo4_2Kingaku12B", "Fhyo4_2Kingaku12C", _
                                                    "Fhyo4_2Kingaku13B", "Fhyo4_2Kingaku13C", _
                                                    "Fhyo4_2Kingaku14B", "Fhyo4_2Kingaku14C", _
                                                    "Fhyo4_2Kingaku15B", "Fhyo4_2Kingaku15C"}
            Case "Fhyo5_2"
                targetRow = Me.m_ResultData.Shz10PerFhyo5_2Kani.T_Shz10PerFhyo5_2Kani(0)
                checkAllZeroField = New String() {"Fhyo5_2Kingaku1A", "Fhyo5_2Kingaku1B", "Fhyo5_2Kingaku1C", _
                                                "Fhyo5_2Kingaku2A", "Fhyo5_2Kingaku2B", "Fhyo5_2Kingaku2C", _
                                                "Fhyo5_2Kingaku3A", "Fhyo5_2Kingaku3B", "Fhyo5_2Kingaku3C", _
                                                "Fhyo5_2Kingaku4A", "Fhyo5_2Kingaku4B", "Fhyo5_2Kingaku4C", _
                                                "Fhyo5_2Kingaku5A", "Fhyo5_2Kingaku5B", "Fhyo5_2Kingaku5C", _
                                                "Fhyo5_2Kingaku6A", "Fhyo5_2Kingaku6B", "Fhyo5_2Kingaku6C", _
                                                "Fhyo5_2Kingaku7A", "Fhyo5_2Kingaku7B", "Fhyo5_2Kingaku7C", _
                                                "Fhyo5_2Kingaku8A", "Fhyo5_2Kingaku8B", "Fhyo5_2Kingaku8C", _
                                                "Fhyo5_2Kingaku9A", "Fhyo5_2Kingaku9B", "Fhyo5_2Kingaku9C", _
                                                "Fhyo5_2Kingaku10A", "Fhyo5_2Kingaku10B", "Fhyo5_2Kingaku10C", _
                                                "Fhyo5_2Kingaku11A", "Fhyo5_2Kingaku11B", "Fhyo5_2Kingaku11C", _
                                                "Fhyo5_2Kingaku12A", "Fhyo5_2Kingaku12B", "Fhyo5_2Kingaku12C", _
                                                "Fhyo5_2Kingaku13A", "Fhyo5_2Kingaku13B", "Fhyo5_2Kingaku13C", _
                                                "Fhyo5_2Kingaku14A", "Fhyo5_2Kingaku14B", "Fhyo5_2Kingaku14C", _
                                                "Fhyo5_2Kingaku15A", "Fhyo5_2Kingaku15B", "Fhyo5_2Kingaku15C", _
                                                "Fhyo5_2Kingaku16A", "Fhyo5_2Kingaku16B", "Fhyo5_2Kingaku16C", _
                                                "Fhyo5_2Kingaku17A", "Fhyo5_2Kingaku17B", "Fhyo5_2Kingaku17C", _
                                                "Fhyo5_2Kingaku18A", "Fhyo5_2Kingaku18B", "Fhyo5_2Kingaku18C", _
                                                "Fhyo5_2Kingaku19A", "Fhyo5_2Kingaku19B", "Fhyo5_2Kingaku19C", _
                                                "Fhyo5_2Kingaku20A", "Fhyo5_2Kingaku20B", "Fhyo5_2Kingaku20C", _
                                                "Fhyo5_2Kingaku21A", "Fhyo5_2Kingaku21B", "Fhyo5_2Kingaku21C", _
                                                "Fhyo5_2Kingaku22A", "Fhyo5_2Kingaku22B", "Fhyo5_2Kingaku22C", _
                                                "Fhyo5_2Kingaku23A", "Fhyo5_2Kingaku23B", "Fhyo5_2Kingaku23C", _
                                                "Fhyo5_2Kingaku24A", "Fhyo5_2Kingaku24B", "Fhyo5_2Kingaku24C", _
                                                "Fhyo5_2Kingaku25A", "Fhyo5_2Kingaku25B", "Fhyo5_2Kingaku25C", _
                                                "Fhyo5_2Kingaku26A", "Fhyo5_2Kingaku26B", "Fhyo5_2Kingaku26C", _
                                                "Fhyo5_2Kingaku27A", "Fhyo5_2Kingaku27B", "Fhyo5_2Kingaku27C", _
                                                "Fhyo5_2Kingaku28A", "Fhyo5_2Kingaku28B", "Fhyo5_2Kingaku28C", _
                                                "Fhyo5_2Kingaku29A", "Fhyo5_2Kingaku29B", "Fhyo5_2Kingaku29C", _
                                                "Fhyo5_2Kingaku30A", "Fhyo5_2Kingaku30B", "Fhyo5_2Kingaku30C", _
                                                "Fhyo5_2Kingaku31A", "Fhyo5_2Kingaku31B", "Fhyo5_2Kingaku31C", _
                                                "Fhyo5_2Kingaku32A", "Fhyo5_2Kingaku32B", "Fhyo5_2Kingaku32C", _
                                                "Fhyo5_2Kingaku33A", "Fhyo5_2Kingaku33B", "Fhyo5_2Kingaku33C", _
                                                "Fhyo5_2Kingaku34A", "Fhyo5_2Kingaku34B", "Fhyo5_2Kingaku34C", _
                                                "Fhyo5_2Kingaku35A", "Fhyo5_2Kingaku35B", "Fhyo5_2Kingaku35C", _
                                                "Fhyo5_2Kingaku36A", "Fhyo5_2Kingaku36B", "Fhyo5_2Kingaku36C", _
                                                "Fhyo5_2Kingaku37A", "Fhyo5_2Kingaku37B", "Fhyo5_2Kingaku37C"}
            Case "Fhyo1_2"
                targetRow = Me.m_ResultData.Shz10PerFhyo1_2Ippan.T_Shz10PerFhyo1_2Ippan(0)
                checkAllZeroField = New String() {"Fhyo1_2Kingaku1A", "Fhyo1_2Kingaku1B", "Fhyo1_2Kingaku1C", _
                                                "Fhyo1_2Kingaku1_1A", "Fhyo1_2Kingaku1_1B", "Fhyo1_2Kingaku1_1C", "Fhyo1_2Kingaku1_2C", _
                                                "Fhyo1_2Kingaku2A", "Fhyo1_2Kingaku2B", "Fhyo1_2Kingaku2C", _
                                                "Fhyo1_2Kingaku3A", "Fhyo1_2Kingaku3B", "Fhyo1_2Kingaku3C", _
                                                "Fhyo1_2Kingaku4A", "Fhyo1_2Kingaku4B", "Fhyo1_2Kingaku4C", _
                                                "Fhyo1_2Kingaku5A", "Fhyo1_2Kingaku5B", "Fhyo1_2Kingaku5C", _
                                                "Fhyo1_2Kingaku5_1A", "Fhyo1_2Kingaku5_1B", "Fhyo1_2Kingaku5_1C", "Fhyo1_2Kingaku5_2C", _
                                                "Fhyo1_2Kingaku6A", "Fhyo1_2Kingaku6B", "Fhyo1_2Kingaku6C", _
                                                "Fhyo1_2Kingaku7A", "Fhyo1_2Kingaku7B", "Fhyo1_2Kingaku7C", _
                                                "Fhyo1_2Kingaku8A", "Fhyo1_2Kingaku8B", "Fhyo1_2Kingaku8C", _
                                                "Fhyo1_2Kingaku9A", "Fhyo1_2Kingaku9B", "Fhyo1_2Kingaku9C", _
                                                "Fhyo1_2Kingaku11B", "Fhyo1_2Kingaku11C", _
                                                "Fhyo1_2Kingaku12B", "Fhyo1_2Kingaku12C", _
                                                "Fhyo1_2Kingaku13B", "Fhyo1_2Kingaku13C", _
                                                "Fhyo1_2Kingaku14B", "Fhyo1_2Kingaku14C", _
                                                "Fhyo1_2Kingaku15B", "Fhyo1_2Kingaku15C"}
            Case "Fhyo2_2"
                targetRow = Me.m_ResultData.Shz10PerFhyo2_2Ippan.T_Shz10PerFhyo2_2Ippan(0)
                checkAllZeroField = New String() {"Fhyo2_2Kingaku1A", "Fhyo2_2Kingaku1B", "Fhyo2_2Kingaku1C", _
                                                "Fhyo2_2Kingaku9A", "Fhyo2_2Kingaku9B", "Fhyo2_2Kingaku9C", _
                                                "Fhyo2_2Kingaku10A", "Fhyo2_2Kingaku10B", "Fhyo2_2Kingaku10C", _
                                                "Fhyo2_2Kingaku11C", _
                                                "Fhyo2_2Kingaku12C", _
                                                "Fhyo2_2Kingaku13C", _
                                                "Fhyo2_2Kingaku14A", "Fhyo2_2Kingaku14B", "Fhyo2_2Kingaku14C", _
                                                "Fhyo2_2Kingaku15A", "Fhyo2_2Kingaku15B", "Fhyo2_2Kingaku15C", _
                                                "Fhyo2_2Kingaku16A", "Fhyo2_2Kingaku16B", "Fhyo2_2Kingaku16C", _
                                                "Fhyo2_2Kingaku17A", "Fhyo2_2Kingaku17B", "Fhyo2_2Kingaku17C", _
                                                "Fhyo2_2Kingaku18A", "Fhyo2_2Kingaku18B", "Fhyo2_2Kingaku18C", _
                                                "Fhyo2_2Kingaku19A", "Fhyo2_2Kingaku19B", "Fhyo2_2Kingaku19C", _
                                                "Fhyo2_2Kingaku20A", "Fhyo2_2Kingaku20B", "Fhyo2_2Kingaku20C", _
                                                "Fhyo2_2Kingaku21A", "Fhyo2_2Kingaku21B", "Fhyo2_2Kingaku21C", _
                                                "Fhyo2_2Kingaku22A", "Fhyo2_2Kingaku22B", "Fhyo2_2Kingaku22C", _
                                                "Fhyo2_2Kingaku23A", "Fhyo2_2Kingaku23B", "Fhyo2_2Kingaku23C", _
                                                "Fhyo2_2Kingaku24A", "Fhyo2_2Kingaku24B", "Fhyo2_2Kingaku24C", _
                                                "Fhyo2_2Kingaku25A", "Fhyo2_2Kingaku25B", "Fhyo2_2Kingaku25C"}
        End Select
        ' A name outside the four Case values leaves checkAllZeroField Nothing, so Length throws.
        ' Load passes only the listed names.
        For i = 0 To checkAllZeroField.Length - 1
            TextField = checkAllZeroField(i)
            If NullReplace.NDec(targetRow(TextField)) <> 0 Then
                checkResult = False
                Exit For
            End If
        Next i

        Return checkResult
    End Function

    ''' <summary>
    ''' 帳票(複数)がすべて未入力（空）かどうかチェック（金額エリア）
    ''' </summary>
    ''' <param name="CyohyoName"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsCheckDecimalAllZero(ByVal CyohyoName As String) As Boolean
        ' Keeps no column list, unlike IsCheckCyohyoAllZero. Every column of row 0 whose current
        ' value is a Decimal is tested.
        Dim checkResult As Boolean = True
        Dim targetRow As DataRow = Nothing
        Dim i As Integer

        Select Case CyohyoName
            Case "KazeiJigyo"
                targetRow = Me.m_ResultData.Shz10PerKazeiJigyo.T_Shz10PerKazeiJigyo(0)
            Case "KazeiNogyo"
                targetRow = Me.m_ResultData.Shz10PerKazeiNogyo.T_Shz10PerKazeiNogyo(0)
            Case "KazeiFudosan"
                targetRow = Me.m_ResultData.Shz10PerKazeiFudosan.T_Shz10PerKazeiFudosan(0)
            Case "KazeiUriage"
                targetRow = Me.m_ResultData.Shz10PerKazeiUriage.T_Shz10PerKazeiUriage(0)
            Case "KazeiShiire"
                targetRow = Me.m_ResultData.Shz10PerKazeiShiire.T_Shz10PerKazeiShiire(0)
        End Select

        ' A missing row, or a row with no columns, counts as all zero.
        If targetRow Is Nothing OrElse targetRow.ItemArray.Count = 0 Then
            Return checkResult
        End If

        For i = 0 To targetRow.ItemArray.Count - 1
            ' TypeName returns "DBNull" for null cells and other names for non-Decimal values, so
            ' those cells can never make the result False. For example, items (Decimal 0, a
            ' String, DBNull, Decimal 1500) return False at the fourth.
            If TypeName(targetRow.ItemArray(i)) = "Decimal" Then
                If NullReplace.NDec(targetRow.ItemArray(i)) <> 0 Then
                    checkResult = False
                    Exit For
                End If
            End If
        Next
        Return checkResult
    End Function

    ''' <summary>
    ''' コンボボックスのリスト作成
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CreateReportList()
        ' Builds one PrintShijiManualSettingInfo per row of the DataView behind ReportListSheet
        ' and passes the array to GetReportList. Columns are read by position: 0 class name, 3
        ' group code, 4 form name, 5 to 10 the use flags.
        Dim ClassName As String
        Dim TeishutsuUse As Boolean
        Dim view As DataView = CType(Me.ReportListSheet.DataSource, DataView)
        ' The upper bound is view.Count - 1, giving one slot per row; an empty view gives an empty
        ' array.
        Dim VeiwSetteis(view.Count - 1) As PrintShijiManualSettingInfo
        For i As Integer = 0 To view.Count - 1
            Dim sheet As DataRowView = view(i)
            ClassName = NullReplace.NStr(sheet(0))
            ' Read before column 5 may be cleared below. Etc1Use and the column 7 default
            ' therefore follow the stored value, even for rows whose Teishutsu use is then turned
            ' off.
            TeishutsuUse = NullReplace.NBool(sheet(5))
            VeiwSetteis(i) = New PrintShijiManualSettingInfo
            VeiwSetteis(i).ClassNameOmote = ClassName
            VeiwSetteis(i).FormName = NullReplace.NStr(sheet(4))
            VeiwSetteis(i).GroupCode = NullReplace.NStr(sheet(3))
            '提出リストに表示されないので提出使用をfalse
            If ClassName.Equals("Shz10PerShinkokushoIppanOutputEdit") = False AndAlso ClassName.Equals("Shz10PerShinkokushoKaniOutputEdit") = False AndAlso ClassName.Equals("Shz10PerKazeihyojunOutputEdit") = False Then
                sheet(5) = DBNull.Value
                VeiwSetteis(i).TeishutsuUse = False
            Else
                VeiwSetteis(i).TeishutsuUse = TeishutsuUse
            End If
            VeiwSetteis(i).JumenUse = NullReplace.NBool(sheet(6))
            If TeishutsuUse = True Then
                '提出用
                If sheet(7) Is DBNull.Value Then
                    sheet(7) = 1
                End If
                VeiwSetteis(i).Etc1Use = True
            Else
                VeiwSetteis(i).Etc1Use = False
            End If
            VeiwSetteis(i).Etc2Use = NullReplace.NBool(sheet(8))
            VeiwSetteis(i).HikaeUse = NullReplace.NBool(sheet(9))
            VeiwSetteis(i).JimushoHikaeUse = NullReplace.NBool(sheet(10))
            VeiwSetteis(i).IsActiveReports = False
        Next
        'リストセット
        GetReportList(VeiwSetteis, False)

    End Sub

    ''' <summary>
    ''' 課税売上高の確認メッセージ表示
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ShowKazeiUriageDakaMessage() As DialogResult
        ' Returns the answer to at most one confirmation. When no threshold applies, the function
        ' ends without Return and yields the default DialogResult, which Activated does not treat
        ' as No. For "0" or "2", KijunkikanKazeiuriage is multiplied by 1000 first: 10000 gives
        ' 10,000,000 and shows Shz_Con_K_Uriage_Chk1, while 10001 shows nothing.
        If m_KazeiKbn.Equals("0") OrElse m_KazeiKbn.Equals("2") Then
            '一般
            If m_ResultData.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0).KijunkikanKazeiuriage * 1000 <= 10000000 Then
                '課税売上高(申告期間)が 1,000万円以下
                Return ShzUICommon.ShowConfirmMessage(Me, "Shz_Con_K_Uriage_Chk1", "", "")
            End If
        ElseIf m_KazeiKbn.Equals("1") Then
            '簡易
            If 50000000 < m_ResultData.Shz10PerShinkokushoKani.T_Shz10PerShinkokushoKani(0).KaniKingaku16 Then
                '課税売上高が 5,000万円超
                Return ShzUICommon.ShowConfirmMessage(Me, "Shz_Con_K_Uriage_Chk2", "", "")
            End If
            ' For "1", the above-50,000,000 test runs first, so only one message can appear.
            ' 60,000,000 shows Chk2, 8,000,000 shows Chk1 and 30,000,000 shows neither.
            If m_ResultData.Shz10PerShinkokushoKani.T_Shz10PerShinkokushoKani(0).KaniKingaku16 <= 10000000 Then
                '課税売上高が 1,000万円以下
                Return ShzUICommon.ShowConfirmMessage(Me, "Shz_Con_K_Uriage_Chk1", "", "")
            End If
        End If
    End Function

#Region "排他制御"
    ''' <summary>
    ''' 排他登録処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub RegistExclusion()

        ' A new GUID on every load, plus JimushoID, UserID, NaibuID, both year ranges and
        ' SubSystemID from UserContext, with DetailesFuncID fixed to "ShzF".
        Me.exParam.ExclusionGuid = Guid.NewGuid().ToString()
        Me.exParam.JimushoID = Me.UserContext.JimushoID
        Me.exParam.UserID = Me.UserContext.User.UserID
        Me.exParam.NaibuID = Me.UserContext.Komonsaki.NaibuID
        Me.exParam.FromNendo = Me.UserContext.Komonsaki.FromBasicJigyoNendo
        Me.exParam.ToNendo = Me.UserContext.Komonsaki.ToBasicJigyoNendo
        Me.exParam.SystemFromNendo = Me.UserContext.Komonsaki.FromJigyoNendo
        Me.exParam.SystemToNendo = Me.UserContext.Komonsaki.ToJigyoNendo
        Me.exParam.SubSystemID = Me.UserContext.SubSystemID
        Me.exParam.DetailesFuncID = "ShzF"

        Dim exCtrl As New ExclusionController
        Dim ret As ExclusionResultData

        '顧問先が他のユーザーに使用されていないかチェック
        ret = exCtrl.ExclusionRegister(UserContext, exParam, ExclusionResultData.ExclusionLevel.SYSTEM, False)

        ' A refused registration shows Exclusion_Err_Komonsaki and sets IsExclusionError without
        ' throwing, leaving Load to close the form.
        If ret.CheckResult = False Then
            UIUtil.ShowMessage(UserContext, "Exclusion_Err_Komonsaki", "", "", "", "", "", "")
            IsExclusionError = True
        End If

    End Sub

    ''' <summary>
    ''' 排他解除処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ReleaseExclusion()

        '排他状態をチェック
        Dim exCtrl As New ExclusionController
        Dim ret As ExclusionResultData
        ' Checks at the EXCLUSION level with the same exParam used to register. It releases only
        ' when CheckResult is False and runs from the Finally in Closing whatever happened before.
        ret = exCtrl.ExclusionCheck(UserContext, exParam, ExclusionResultData.ExclusionLevel.EXCLUSION, False)

        If ret.CheckResult = False Then
            exCtrl.ExclusionRelease(UserContext, exParam, True)
        End If

    End Sub
#End Region

    ''' <summary>
    ''' 新型コロナの影響による申告延長の文言出力のセット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ShowCoronaKbn()
        '提出年月日、新型コロナの影響による申告延長の文言出力
        Call m_SaveData.ShzKomonsakiInfo.M_CmmKomonsakiInfo.Merge(m_ResultData.ShzKomonsakiInfo.M_CmmKomonsakiInfo)
        ' Komonsaki info is always merged into m_SaveData, then only the Kani table (for "1") or
        ' the Ippan table. The radio buttons take row 0's CoronaKbn, and SaveCoronaKbn later
        ' writes back to that same row.
        If m_KazeiKbn.Equals("1") Then
            Call m_SaveData.Shz10PerShinkokushoKani.T_Shz10PerShinkokushoKani.Merge(m_ResultData.Shz10PerShinkokushoKani.T_Shz10PerShinkokushoKani)
            If m_SaveData.Shz10PerShinkokushoKani.T_Shz10PerShinkokushoKani(0).CoronaKbn = False Then
                Me.optNewCoronaKigenEnchoNo.Checked = True
            Else
                Me.optNewCoronaKigenEnchoYes.Checked = True
            End If
        Else
            Call m_SaveData.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan.Merge(m_ResultData.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan)
            If m_SaveData.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0).CoronaKbn = False Then
                Me.optNewCoronaKigenEnchoNo.Checked = True
            Else
                Me.optNewCoronaKigenEnchoYes.Checked = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' 新型コロナの影響による申告延長の文言出力のDB更新用セット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SaveCoronaKbn()
        '提出年月日、新型コロナの影響による申告延長の文言出力
        If m_KazeiKbn.Equals("1") Then
            ' Relies on ShowCoronaKbn having put row 0 into m_SaveData, and picks the table with
            ' the same m_KazeiKbn test.
            m_SaveData.Shz10PerShinkokushoKani.T_Shz10PerShinkokushoKani(0).CoronaKbn = Me.optNewCoronaKigenEnchoYes.Checked
        Else
            m_SaveData.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0).CoronaKbn = Me.optNewCoronaKigenEnchoYes.Checked
        End If
    End Sub

    ''' <summary>
    ''' DB登録処理
    ''' </summary>
    Private Sub SetDBData()
        '新型コロナの影響による申告延長の文言出力のDB更新用セット
        SaveCoronaKbn()
        ' Called only from Closing. The business logic receives m_SaveData exactly as merged at
        ' load, apart from the updated CoronaKbn.
        Dim bl As New Shz10PerTeiOutBusinessLogicGW
        bl.SetData(UserContext, Me.m_SaveData)
    End Sub

#End Region

End Class
