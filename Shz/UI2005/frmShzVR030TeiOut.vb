' Runs a print-selection screen for a set of consumption-tax report sheets. On load it registers
' an exclusion entry for the current client and fetches the result data once. It then caches
' classification flags and all-zero checks for optional schedules. The report list is built twice:
' first with every code so per-column resets can reach every row, then filtered by those checks.
' F9 recalculates the data set through the ShzHonsokuInput or ShzKaniInput gateway, chosen by
' m_KazeiKbn, and queues each listed report. Closing saves the CoronaKbn radio choice through
' m_SaveData, disposes both data objects and releases the exclusion.
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' The report list sheet, GetReportList and ReportStartCallingAuto come from frmFwkPrintShijiBase.
''' This class decides which report codes go into that list and which column cells start cleared.
''' </summary>
Public Class frmShzVR030TeiOut
    Inherits frmFwkPrintShijiBase

#Region "変数定義"

    ''' <summary>
    ''' Filled once in the Load handler and read by later steps. Every read indexes row 0 of its
    ''' table, so each fetched table must hold at least one row. The Closing handler disposes it and
    ''' sets it to Nothing.
    ''' </summary>
    Private m_ResultData As Shz.Data2005.ShzVR030TeiOutResultData

    '業務基本.課税区分
    Private m_KazeiKbn As String

    '個人法人区分
    Private m_HojinKojinKbn As Boolean
    '普通様式・簡易様式区分
    Private m_FuhyoYoshikiKbn As String
    '管付区分
    Private m_KanpuOutputKbn As Boolean
    '10%一般計算申告書.一般計算区分8
    Private m_IppanKingaku8 As Decimal
    '軽減税率特例区分５－１
    Private m_KeigenTokurei5_1Kbn As Boolean
    '軽減税率特例区分５－２
    Private m_KeigenTokurei5_2Kbn As Boolean
    '軽減税率特例区分５－３
    Private m_KeigenTokurei5_3Kbn As Boolean

    '第四号様式2―2　（経過措置対象資産の譲渡等の消費税額の計算）
    Private m_Fhyo4_2AllZeroResult As Boolean
    '第五号様式2―2　（一般）（経過措置対象資産の取得に係る消費税額の計算）
    Private m_Fhyo5_2AllZeroResult As Boolean
    '第一号様式2－2　（経過措置対象資産の譲渡等の消費税額の計算）
    Private m_Fhyo1_2AllZeroResult As Boolean
    '第二号様式2－2　（経過措置対象資産の取得に係る消費税額の計算）
    Private m_Fhyo2_2AllZeroResult As Boolean
    ''' <summary>
    ''' These five flags are True when every Decimal-typed cell in row 0 of the matching table is
    ''' zero. IsCheckDecimalAllZero fills them during Load. They are used by the Kazei resets in
    ''' Load and by the m_HojinKojinKbn = True branch of SetGroupList.
    ''' </summary>
    Private m_Jigyo_AllZeroResult As Boolean
    Private m_Nogyo_AllZeroResult As Boolean
    Private m_Fudosan_AllZeroResult As Boolean
    Private m_Uriage_AllZeroResult As Boolean
    Private m_Shiire_AllZeroResult As Boolean

    '全帳票表示フラグ
    Private m_IsZenCyohyoHyojiFlag As Boolean = True

    '帳票が読み込まれたフラグ
    Private m_IsLoadCheckFlg As Boolean = False

    ''' <summary>
    ''' Kept apart from m_ResultData. ShowCoronaKbn merges the client info table and one return
    ''' table into it, SaveCoronaKbn writes the radio choice into its row 0, and SetDBData sends it
    ''' to the gateway on closing. It is created with the form, so Closing can dispose it even when
    ''' Load stopped early.
    ''' </summary>
    Private m_SaveData As Data2005.ShzVR030TeiOutResultData = New Data2005.ShzVR030TeiOutResultData

    ''' <summary>
    ''' Filled by RegistExclusion and passed unchanged to ReleaseExclusion, so check and release use
    ''' the same ExclusionGuid that was registered.
    ''' </summary>
    Private exParam As ExclusionResultData.ExclusionParameters

    ''' <summary>
    ''' Set only when registration fails. Load then closes the form, and Closing skips SetDBData, so
    ''' nothing is saved for a client this form did not register.
    ''' </summary>
    Private IsExclusionError As Boolean = False

#End Region

#Region "イベントハンドラ"

    ''' <summary>
    ''' The order matters: exclusion, data fetch, cached flags, a full SetGroupList, column resets,
    ''' then the filtered SetGroupList. The optDirectPrint handler is attached last.
    ''' </summary>
    Private Sub frmShzVR030TeiOut_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Try
            '排他登録を行う
            Me.RegistExclusion()

            ' When RegistExclusion failed, no data is fetched. The Closing handler sees the same
            ' flag and skips saving.
            If IsExclusionError = True Then
                Me.CloseMe()
                Exit Sub
            End If

            ' One gateway call fetches every table this form reads. The values below are copied
            ' from row 0 of those tables, so SetGroupList and the message checks do not look them
            ' up again.
            m_ResultData = New Shz.UI.ServiceGateway2005.ShzVR030TeiOutBusinessLogicGW().GetData(Me.UserContext)

            '業務基本.課税区分を取得
            m_KazeiKbn = m_ResultData.ShzKomonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn
            ' m_HojinKojinKbn selects between the two halves of SetGroupList. It also decides
            ' whether the OCR column or the submission column is cleared in the resets below.
            m_HojinKojinKbn = m_ResultData.ShzKomonsakiInfo.M_CmmKomonsakiInfo(0).HojinKojinKbn
            ' SetGroupList adds different form codes for m_FuhyoYoshikiKbn "0" and "1"; any other
            ' value adds none of those codes.
            m_FuhyoYoshikiKbn = m_ResultData.ShzBase.T_ShzBase(0).FuhyoYoshikiKbn
            m_KanpuOutputKbn = m_ResultData.ShzBase.T_ShzBase(0).KanpuOutputKbn
            ' m_IppanKingaku8 is compared with 1, not with 0, both in the Kanpu reset below and in
            ' SetGroupList. So a value such as 0.5 is treated like zero.
            m_IppanKingaku8 = m_ResultData.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0).IppanKingaku8

            ' Each KeigenTokurei flag adds one Shz10PerTokurei code in SetGroupList. The
            ' m_KazeiKbn "1" branches look only at 5_1.
            m_KeigenTokurei5_1Kbn = m_ResultData.ShzBase.T_ShzBase(0).KeigenTokurei5_1Kbn
            m_KeigenTokurei5_2Kbn = m_ResultData.ShzBase.T_ShzBase(0).KeigenTokurei5_2Kbn
            m_KeigenTokurei5_3Kbn = m_ResultData.ShzBase.T_ShzBase(0).KeigenTokurei5_3Kbn

            '第四号様式2―2　（経過措置対象資産の譲渡等の消費税額の計算）
            m_Fhyo4_2AllZeroResult = IsCheckCyohyoAllZero("Fhyo4_2")
            '第五号様式2―2　（一般）（経過措置対象資産の取得に係る消費税額の計算）
            m_Fhyo5_2AllZeroResult = IsCheckCyohyoAllZero("Fhyo5_2")
            '第一号様式2－2　（経過措置対象資産の譲渡等の消費税額の計算）
            m_Fhyo1_2AllZeroResult = IsCheckCyohyoAllZero("Fhyo1_2")
            '第二号様式2－2　（経過措置対象資産の取得に係る消費税額の計算）
            m_Fhyo2_2AllZeroResult = IsCheckCyohyoAllZero("Fhyo2_2")
            ' These checks scan whole rows by runtime value type instead of a fixed column list. A
            ' Decimal column added to one of these tables is therefore included without changes
            ' here.
            m_Jigyo_AllZeroResult = IsCheckDecimalAllZero("KazeiJigyo")
            m_Nogyo_AllZeroResult = IsCheckDecimalAllZero("KazeiNogyo")
            m_Fudosan_AllZeroResult = IsCheckDecimalAllZero("KazeiFudosan")
            m_Uriage_AllZeroResult = IsCheckDecimalAllZero("KazeiUriage")
            m_Shiire_AllZeroResult = IsCheckDecimalAllZero("KazeiShiire")

            'レポート対象リスト作成
            Me.SetGroupList()

            'コロナ限定延長している場合、初期表示機能を実装
            Me.ShowCoronaKbn()

            ' This runs after the first SetGroupList, which saw m_IsZenCyohyoHyojiFlag still True
            ' and so passed every code. CreateReportList and the resets below therefore work on
            ' the sheet after that full build. Only the m_HojinKojinKbn = False case gets the OCR
            ' and Etc1 columns and the CreateReportList pass.
            If Not m_HojinKojinKbn Then
                Me.TeishutsuCaption = "ＯＣＲ"
                Me.TeishutsuVisible = True

                Me.Etc1Caption = "提出用"
                Me.Etc1Visible = True

                'レポート対象リストシート作成
                Me.CreateReportList()
            End If

            ' Each block below clears the cells of a schedule whose listed amounts are all zero.
            ' With m_HojinKojinKbn False the OCR column is cleared, otherwise the submission
            ' column. Hikae and ShankoTeishutsuyo are cleared in both cases.
            If m_Fhyo4_2AllZeroResult Then
                If Not m_HojinKojinKbn Then
                    'ＯＣＲ
                    Me.ReportListSheet("Shz10PerFuhyo42KaniOutputEdit", ColumnShurui.Ocr) = 0
                Else
                    '提出用
                    Me.ReportListSheet("Shz10PerFuhyo42KaniOutputEdit", ColumnShurui.ColumnTeishutsu) = 0
                End If
                '控用
                Me.ReportListSheet("Shz10PerFuhyo42KaniOutputEdit", ColumnShurui.Hikae) = 0
                '参考提出用
                Me.ReportListSheet("Shz10PerFuhyo42KaniOutputEdit", ColumnShurui.ShankoTeishutsuyo) = 0
            End If
            ' Fhyo5_2 maps to two report rows, 521 and 522, so each column is cleared on both.
            If m_Fhyo5_2AllZeroResult Then
                If Not m_HojinKojinKbn Then
                    'ＯＣＲ
                    Me.ReportListSheet("Shz10PerFuhyo521KaniOutputEdit", ColumnShurui.Ocr) = 0
                    Me.ReportListSheet("Shz10PerFuhyo522KaniOutputEdit", ColumnShurui.Ocr) = 0
                Else
                    '提出用
                    Me.ReportListSheet("Shz10PerFuhyo521KaniOutputEdit", ColumnShurui.ColumnTeishutsu) = 0
                    Me.ReportListSheet("Shz10PerFuhyo522KaniOutputEdit", ColumnShurui.ColumnTeishutsu) = 0
                End If
                '控用
                Me.ReportListSheet("Shz10PerFuhyo521KaniOutputEdit", ColumnShurui.Hikae) = 0
                '参考提出用
                Me.ReportListSheet("Shz10PerFuhyo521KaniOutputEdit", ColumnShurui.ShankoTeishutsuyo) = 0
                Me.ReportListSheet("Shz10PerFuhyo522KaniOutputEdit", ColumnShurui.Hikae) = 0
                Me.ReportListSheet("Shz10PerFuhyo522KaniOutputEdit", ColumnShurui.ShankoTeishutsuyo) = 0
            End If
            If m_Fhyo1_2AllZeroResult Then
                If Not m_HojinKojinKbn Then
                    'ＯＣＲ
                    Me.ReportListSheet("Shz10PerFuhyo12IppanOutputEdit", ColumnShurui.Ocr) = 0
                Else
                    '提出用
                    Me.ReportListSheet("Shz10PerFuhyo12IppanOutputEdit", ColumnShurui.ColumnTeishutsu) = 0
                End If
                '控用
                Me.ReportListSheet("Shz10PerFuhyo12IppanOutputEdit", ColumnShurui.Hikae) = 0
                '参考提出用
                Me.ReportListSheet("Shz10PerFuhyo12IppanOutputEdit", ColumnShurui.ShankoTeishutsuyo) = 0
            End If
            ' Same pattern for the ShzVR030 row whose amounts come from the Fhyo2_2 check.
            If m_Fhyo2_2AllZeroResult Then
                If Not m_HojinKojinKbn Then
                    'ＯＣＲ
                    Me.ReportListSheet("ShzVR030Fuhyo22IppanOutputEdit", ColumnShurui.Ocr) = 0
                Else
                    '提出用
                    Me.ReportListSheet("ShzVR030Fuhyo22IppanOutputEdit", ColumnShurui.ColumnTeishutsu) = 0
                End If
                '控用
                Me.ReportListSheet("ShzVR030Fuhyo22IppanOutputEdit", ColumnShurui.Hikae) = 0
                '参考提出用
                Me.ReportListSheet("ShzVR030Fuhyo22IppanOutputEdit", ColumnShurui.ShankoTeishutsuyo) = 0
            End If

            ' The five Kazei blocks clear only the submission, Hikae and ShankoTeishutsuyo
            ' columns. They never touch OCR and do not depend on m_HojinKojinKbn.
            If m_Jigyo_AllZeroResult Then
                Me.ReportListSheet("Shz10PerKazeiJigyoOutputEdit", ColumnShurui.ColumnTeishutsu) = 0
                Me.ReportListSheet("Shz10PerKazeiJigyoOutputEdit", ColumnShurui.Hikae) = 0
                Me.ReportListSheet("Shz10PerKazeiJigyoOutputEdit", ColumnShurui.ShankoTeishutsuyo) = 0
            End If

            If m_Nogyo_AllZeroResult Then
                Me.ReportListSheet("Shz10PerKazeiNogyoOutputEdit", ColumnShurui.ColumnTeishutsu) = 0
                Me.ReportListSheet("Shz10PerKazeiNogyoOutputEdit", ColumnShurui.Hikae) = 0
                Me.ReportListSheet("Shz10PerKazeiNogyoOutputEdit", ColumnShurui.ShankoTeishutsuyo) = 0
            End If

            If m_Fudosan_AllZeroResult Then
                Me.ReportListSheet("Shz10PerKazeiFudosanOutputEdit", ColumnShurui.ColumnTeishutsu) = 0
                Me.ReportListSheet("Shz10PerKazeiFudosanOutputEdit", ColumnShurui.Hikae) = 0
                Me.ReportListSheet("Shz10PerKazeiFudosanOutputEdit", ColumnShurui.ShankoTeishutsuyo) = 0
            End If

            If m_Uriage_AllZeroResult Then
                Me.ReportListSheet("Shz10PerKazeiUriageOutputEdit", ColumnShurui.ColumnTeishutsu) = 0
                Me.ReportListSheet("Shz10PerKazeiUriageOutputEdit", ColumnShurui.Hikae) = 0
                Me.ReportListSheet("Shz10PerKazeiUriageOutputEdit", ColumnShurui.ShankoTeishutsuyo) = 0
            End If

            If m_Shiire_AllZeroResult Then
                Me.ReportListSheet("Shz10PerKazeiShiireOutputEdit", ColumnShurui.ColumnTeishutsu) = 0
                Me.ReportListSheet("Shz10PerKazeiShiireOutputEdit", ColumnShurui.Hikae) = 0
                Me.ReportListSheet("Shz10PerKazeiShiireOutputEdit", ColumnShurui.ShankoTeishutsuyo) = 0
            End If

            '「管付き区分」がOFFで、「10%一般計算申告書」-「一般計算区分8」（仮払消費税額）がゼロである場合に、「管付出力区分」のチェックをＯＦＦで使用不可
            If Not m_KanpuOutputKbn And m_IppanKingaku8 < 1 Then
                ' This test is the Kanpu condition of SetGroupList negated, minus the full-display
                ' term. With m_KanpuOutputKbn False and m_IppanKingaku8 = 0, both Kanpu rows lose
                ' their cells. With m_IppanKingaku8 = 1 they keep them.
                If Not m_HojinKojinKbn Then
                    'ＯＣＲ
                    Me.ReportListSheet("ShzKanpuMeisaiOmoteOutputEdit", ColumnShurui.Ocr) = 0
                    Me.ReportListSheet("ShzKanpuMeisaiUraOutputEdit", ColumnShurui.Ocr) = 0
                Else
                    '提出用
                    Me.ReportListSheet("ShzKanpuMeisaiOmoteOutputEdit", ColumnShurui.ColumnTeishutsu) = 0
                    Me.ReportListSheet("ShzKanpuMeisaiUraOutputEdit", ColumnShurui.ColumnTeishutsu) = 0
                End If
                '控用
                Me.ReportListSheet("ShzKanpuMeisaiOmoteOutputEdit", ColumnShurui.Hikae) = 0
                '参考提出用
                Me.ReportListSheet("ShzKanpuMeisaiOmoteOutputEdit", ColumnShurui.ShankoTeishutsuyo) = 0
                '控用
                Me.ReportListSheet("ShzKanpuMeisaiUraOutputEdit", ColumnShurui.Hikae) = 0
                '参考提出用
                Me.ReportListSheet("ShzKanpuMeisaiUraOutputEdit", ColumnShurui.ShankoTeishutsuyo) = 0
            End If

            '全帳表示を通常モードへ
            m_IsZenCyohyoHyojiFlag = False

            'レポート対象リスト作成
            Me.SetGroupList()

            ' With m_HojinKojinKbn True the My Number choice is offered. When ParentKbn is False
            ' the panel is disabled and optNotOutput is forced, so F9 sends "0" to
            ' GetOutputMyNumber.
            If m_HojinKojinKbn = True Then
                'マイナンバー選択を行う
                Me.IsMyNumberKbn = True
                'チェックを表示
                Me.lblCyukibun.Visible = True
                '親区分によってマイナンバー印字可＆初期を設定
                If NBool(m_ResultData.ShzKomonsakiInfo.M_CmmKomonsakiInfo(0).ParentKbn) = False Then
                    Me.pnlMyNumber.Enabled = False
                    Me.optNotOutput.Checked = True
                End If
            Else
                ' In this case optNotOutput starts checked, so F9 sends "0" unless the selection
                ' changes.
                Me.IsMyNumberKbn = False
                Me.optNotOutput.Checked = True
                'チェックを非表示
                Me.lblCyukibun.Visible = False
            End If

            ' Prefills the submission-date control with the era and era year of the current date.
            ' Only the era and year parts are set here.
            Dim dtUtil As DateUtil = New DateUtil()
            Dim eraJpn As JapaneseEra = dtUtil.ToJapaneseEra(DateTime.Now)
            txtTeishutsuDate.cmbEra.Text = eraJpn.Era
            txtTeishutsuDate.cmbYear.Text = eraJpn.Year.ToString

            ' Attached only after the filtered list is built, so a change to optDirectPrint during
            ' Load cannot rebuild the list early.
            AddHandler optDirectPrint.CheckedChanged, AddressOf optDirectPrint_CheckedChanged

        Catch ex As Exception
            ' Any failure in the load sequence ends here, including a fetched table without a row
            ' 0, and the form is closed.
            UIUtil.ShowErrorMessage("画面をロードする時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Me.CloseMe()
        End Try
    End Sub

    ''' <summary>
    ''' Activated時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmShzVR030TeiOut_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Try
            ' m_IsLoadCheckFlg makes the sales check run only on the first activation. The flag is
            ' set before the dialog opens, so activation events raised around the dialog do not
            ' show it a second time. Answering No closes the form, which runs the Closing handler.
            If m_IsLoadCheckFlg = False Then
                m_IsLoadCheckFlg = True

                'チェック８：課税売上高が少ない時の処理
                If Me.ShowKazeiUriageDakaMessage = DialogResult.No Then
                    '「いいえ」の場合は、アクティブなフォームを閉じる
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            ' Errors here only show a message; the form stays open.
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    ''' <summary>
    ''' Hooked up in Load rather than with Handles. Checked hides the JimushoHikae column and
    ''' unchecked shows it. While direct print is on, the rebuilt list holds only the base codes,
    ''' because each SetGroupList branch adds schedule codes only when optDirectPrint is unchecked.
    ''' </summary>
    Private Sub optDirectPrint_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            '「帳票印刷」選択時は事務所控のチェック有にする
            If Not optDirectPrint.Checked Then

                Me.JimushoHikaeVisible = True

            ElseIf optDirectPrint.Checked Then

                Me.JimushoHikaeVisible = False

            End If
            'レポート対象リスト作成
            Me.SetGroupList()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    ''' <summary>
    ''' 全帳表表示ボタンクリック時に呼ばれる
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnZenCyohyoHyoji_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnZenCyohyoHyoji.Click
        ' Only Load sets this flag to False, so later rebuilds keep listing every schedule until
        ' the form is reopened. Toggling optDirectPrint is one such rebuild.
        m_IsZenCyohyoHyojiFlag = True

        'レポート対象リスト作成
        Me.SetGroupList()
    End Sub

    ''' <summary>
    ''' [F9]実行ボタン押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmShzVR030TeiOut_F9KeyDown() Handles Me.F9KeyDown
        ' Validates the input, recalculates the data set, stamps CoronaKbn and the My Number
        ' choice, then queues one print entry per sheet row.
        Try

            ' 入力チェック
            Me.Validate()

            Dim printDate As New Shz.Data2005.ShzReportDataHolderData()
            ' The date holder returned by ShzUICommon replaces the instance created on the line
            ' above.
            printDate = ShzUICommon.GetOutputTeishutsuDate(txtTeishutsuDate)

            Dim allDataSet As DataSet
            ' m_KazeiKbn "0" or "2" goes through CalcIppanAll and "1" through CalcKaniAll. The
            ' reports receive the recalculated result built from GetAllDataSet.
            If m_KazeiKbn.Equals("0") OrElse m_KazeiKbn.Equals("2") Then
                allDataSet = New Shz.UI.ServiceGateway2005.ShzHonsokuInputBusinessLogicGW().CalcIppanAll(Me.UserContext, m_ResultData.GetAllDataSet())
            ElseIf m_KazeiKbn.Equals("1") Then
                allDataSet = New Shz.UI.ServiceGateway2005.ShzKaniInputBusinessLogicGW().CalcKaniAll(Me.UserContext, m_ResultData.GetAllDataSet())
            End If

            Dim myNumberShori As String
            'コロナチェック追加
            If m_KazeiKbn.Equals("1") Then
                ' CoronaKbn is written into row 0 of the recalculated data set, so the printed
                ' return shows the current radio choice. Saving it to the database happens
                ' separately in Closing, through m_SaveData.
                allDataSet.Tables("T_Shz10PerShinkokushoKani").Rows(0).Item("CoronaKbn") = optNewCoronaKigenEnchoYes.Checked
            Else
                allDataSet.Tables("T_Shz10PerShinkokushoIppan").Rows(0).Item("CoronaKbn") = optNewCoronaKigenEnchoYes.Checked
            End If
            ' optNotOutput gives "0", optOutput gives "1", and any other state gives "2". That
            ' code goes to GetOutputMyNumber together with the M_CmmKomonsakiInfo table.
            If optNotOutput.Checked Then
                myNumberShori = "0"
            ElseIf optOutput.Checked Then
                myNumberShori = "1"
            Else
                myNumberShori = "2"
            End If

            ' CheckOutputHojinNumber reads the recalculated data set, so it sees the same data the
            ' reports print.
            printDate.MyNumber = ShzUICommon.GetOutputMyNumber(Me.UserContext, myNumberShori, allDataSet.Tables("M_CmmKomonsakiInfo"), ShzUICommon.CheckOutputHojinNumber(allDataSet))

            '項目印刷ラジオボタンを取得する
            printDate.PrintKbn = optKomokuPrint1.Checked

            Dim PrintShiji As New PrintShijiDataInfo()

            ' Rows are visited in sheet order, and every row is added with no filtering here.
            ' Column 0 of each row is the report name passed to PrintShiji.Add, together with the
            ' shared data set and date holder.
            For i As Integer = 0 To Me.ReportListSheet.MaxRows - 1
                PrintShiji.Add(NStr(Me.ReportListSheet()(0, i).Value), allDataSet, printDate)
            Next

            ' All collected entries are handed to the base class in one call.
            Me.ReportStartCallingAuto(PrintShiji)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' [F12]コマンドボタン押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmShzVR030TeiOut_F12KeyDown() Handles Me.F12KeyDown
        Try
            ' Close raises the Closing handler, which saves CoronaKbn and releases the exclusion.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' [SF12]コマンドボタン押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmShzVR030TeiOut_SF12KeyDown() Handles Me.SF12KeyDown
        Try
            ' AllClose goes through FormController and is not limited to this form.
            Framework.UI.FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' フォーム終了時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmShzVR030TeiOut_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Finally also runs on the Exit Sub path. So disposal and ReleaseExclusion happen whether
        ' registration failed, SetDBData threw, or the close was normal.
        Try
            If IsExclusionError = True Then
                Exit Sub
            End If
            ' Saving happens on every close that got past registration, including the close from
            ' the Activated sales check.
            Me.SetDBData()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            '-------------------------------------------------
            'メモリの開放
            '-------------------------------------------------
            m_SaveData.Dispose()
            ' m_SaveData comes from its field initialiser, so it needs no Nothing check here.
            ' m_ResultData is Nothing when Load exited before GetData, hence the check below.
            m_SaveData = Nothing

            If Not m_ResultData Is Nothing Then
                m_ResultData.Dispose()
                m_ResultData = Nothing
            End If

            '排他解除を行う
            Me.ReleaseExclusion()
        End Try
    End Sub

#End Region

#Region "メソッド"
    ''' <summary>
    ''' 一覧生成処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetGroupList()
        ' The list is rebuilt from scratch on every call and handed over in one call at the end.
        ' Example: m_HojinKojinKbn False, m_KazeiKbn "1", direct print off, m_FuhyoYoshikiKbn "1",
        ' full display off, Fhyo4_2 all zero, Fhyo5_2 not all zero and no Tokurei flags. The
        ' result is Shz10PerShinK, Shz10PerKazeiH, Shz10PerF41, Shz10PerF51P1, Shz10PerF51P2,
        ' Shz10PerF52P1, Shz10PerF52P2.
        Dim AllSelectList As List(Of String) = New List(Of String)

        '個人法人区分が「法人」の場合
        If Not m_HojinKojinKbn Then
            ' m_KazeiKbn "1" and "0"/"2" pick different base codes. Any other value leaves the
            ' list empty in this branch.
            If m_KazeiKbn.Equals("1") Then
                AllSelectList.Add("Shz10PerShinK")
                AllSelectList.Add("Shz10PerKazeiH")
                ' While optDirectPrint is checked, only the two base codes above are listed.
                If Not optDirectPrint.Checked Then
                    If m_FuhyoYoshikiKbn.Equals("0") Then
                        AllSelectList.Add("ShzVR030F43")
                        AllSelectList.Add("ShzVR030F53P1")
                        AllSelectList.Add("ShzVR030F53P2")
                    ElseIf m_FuhyoYoshikiKbn.Equals("1") Then
                        AllSelectList.Add("Shz10PerF41")
                        ' An optional schedule is listed when full display is on, or when its
                        ' all-zero check found a non-zero amount.
                        If m_IsZenCyohyoHyojiFlag Or m_Fhyo4_2AllZeroResult = False Then
                            AllSelectList.Add("Shz10PerF42")
                        End If
                        AllSelectList.Add("Shz10PerF51P1")
                        AllSelectList.Add("Shz10PerF51P2")

                        If m_IsZenCyohyoHyojiFlag Or m_Fhyo5_2AllZeroResult = False Then
                            AllSelectList.Add("Shz10PerF52P1")
                            AllSelectList.Add("Shz10PerF52P2")

                        End If
                    End If
                    ' Only 5_1 is consulted under m_KazeiKbn "1".
                    If m_KeigenTokurei5_1Kbn Then
                        AllSelectList.Add("Shz10PerTokurei1")
                    End If
                End If
            ElseIf m_KazeiKbn.Equals("0") OrElse m_KazeiKbn.Equals("2") Then
                AllSelectList.Add("Shz10PerShinI")
                AllSelectList.Add("Shz10PerKazeiH")

                If Not optDirectPrint.Checked Then
                    If m_FuhyoYoshikiKbn.Equals("0") Then
                        AllSelectList.Add("ShzVR030F13")
                        AllSelectList.Add("ShzVR030F23")
                    ElseIf m_FuhyoYoshikiKbn.Equals("1") Then
                        AllSelectList.Add("Shz10PerF11")

                        If m_IsZenCyohyoHyojiFlag Or m_Fhyo1_2AllZeroResult = False Then
                            AllSelectList.Add("Shz10PerF12")
                        End If

                        AllSelectList.Add("ShzVR030F21")

                        If m_IsZenCyohyoHyojiFlag Or m_Fhyo2_2AllZeroResult = False Then
                            AllSelectList.Add("ShzVR030F22")
                        End If
                    End If
                    ' The m_KazeiKbn "0"/"2" branch consults all three Tokurei flags.
                    If m_KeigenTokurei5_1Kbn Then
                        AllSelectList.Add("Shz10PerTokurei1")
                    End If
                    If m_KeigenTokurei5_2Kbn Then
                        AllSelectList.Add("Shz10PerTokurei2")
                    End If
                    If m_KeigenTokurei5_3Kbn Then
                        AllSelectList.Add("Shz10PerTokurei3")
                    End If

                    '「管付き区分」がOFFで、「10%一般計算申告書」-「一般計算区分8」（仮払消費税額）がゼロである場合に、管付出力区分のチェックをＯＦＦで使用不可
                    If m_KanpuOutputKbn = True Or m_IsZenCyohyoHyojiFlag Or m_IppanKingaku8 >= 1 Then
                        ' Both Kanpu codes are listed when m_KanpuOutputKbn is True, full display
                        ' is on, or m_IppanKingaku8 is at least 1. They are never added under
                        ' m_KazeiKbn "1".
                        AllSelectList.Add("ShzKanpuOmote")
                        AllSelectList.Add("ShzKanpuUra")
                    End If
                End If
            End If
        ElseIf m_HojinKojinKbn Then
            '個人法人区分が「個人」の場合
            ' 子法人区分を取得
            Dim KoHojinKbn As String = NStr(CType(MyBase.DataHolder, GeneralDataHolder).GeneralData(0))
            ' KoHojinKbn comes from the first GeneralData entry of the base DataHolder. Only the
            ' value "1" adds the Koj codes below.
            If m_KazeiKbn.Equals("1") Then
                AllSelectList.Add("Shz10PerShinK")
                AllSelectList.Add("Shz10PerKazeiH")
                If Not optDirectPrint.Checked Then
                    If m_FuhyoYoshikiKbn.Equals("0") Then
                        AllSelectList.Add("ShzVR030F43")
                        AllSelectList.Add("ShzVR030F53P1")
                        AllSelectList.Add("ShzVR030F53P2")
                    ElseIf m_FuhyoYoshikiKbn.Equals("1") Then
                        AllSelectList.Add("Shz10PerF41")

                        If m_IsZenCyohyoHyojiFlag Or m_Fhyo4_2AllZeroResult = False Then
                            AllSelectList.Add("Shz10PerF42")
                        End If

                        AllSelectList.Add("Shz10PerF51P1")
                        AllSelectList.Add("Shz10PerF51P2")

                        If m_IsZenCyohyoHyojiFlag Or m_Fhyo5_2AllZeroResult = False Then
                            AllSelectList.Add("Shz10PerF52P1")
                            AllSelectList.Add("Shz10PerF52P2")
                        End If
                    End If
                    ' Each of the five Koj codes is gated by full display or by a non-zero amount
                    ' in its IsCheckDecimalAllZero flag. Only these blocks let those flags change
                    ' the list.
                    If KoHojinKbn.Equals("1") Then

                        If m_IsZenCyohyoHyojiFlag Or m_Jigyo_AllZeroResult = False Then
                            AllSelectList.Add("Shz10PerKojJ")
                        End If
                        If m_IsZenCyohyoHyojiFlag Or m_Nogyo_AllZeroResult = False Then
                            AllSelectList.Add("Shz10PerKojN")
                        End If

                        If m_IsZenCyohyoHyojiFlag Or m_Fudosan_AllZeroResult = False Then
                            AllSelectList.Add("Shz10PerKojF")
                        End If

                        If m_IsZenCyohyoHyojiFlag Or m_Uriage_AllZeroResult = False Then
                            AllSelectList.Add("Shz10PerKojU")
                        End If

                        If m_IsZenCyohyoHyojiFlag Or m_Shiire_AllZeroResult = False Then
                            AllSelectList.Add("Shz10PerKojS")
                        End If

                    End If
                    If m_KeigenTokurei5_1Kbn Then
                        AllSelectList.Add("Shz10PerTokurei1")
                    End If
                End If
            ElseIf m_KazeiKbn.Equals("0") OrElse m_KazeiKbn.Equals("2") Then
                '業務基本.課税区分が「一般課税」の場合
                AllSelectList.Add("Shz10PerShinI")
                AllSelectList.Add("Shz10PerKazeiH")
                ' Same structure as the general branch for m_HojinKojinKbn False, with the Koj
                ' codes inserted before the Tokurei codes.
                If Not optDirectPrint.Checked Then
                    If m_FuhyoYoshikiKbn.Equals("0") Then
                        AllSelectList.Add("ShzVR030F13")
                        AllSelectList.Add("ShzVR030F23")
                    ElseIf m_FuhyoYoshikiKbn.Equals("1") Then
                        AllSelectList.Add("Shz10PerF11")
                        If m_IsZenCyohyoHyojiFlag Or m_Fhyo1_2AllZeroResult = False Then
                            AllSelectList.Add("Shz10PerF12")
                        End If
                        AllSelectList.Add("ShzVR030F21")
                        If m_IsZenCyohyoHyojiFlag Or m_Fhyo2_2AllZeroResult = False Then
                            AllSelectList.Add("ShzVR030F22")
                        End If
                    End If
                    If KoHojinKbn.Equals("1") Then
                        If m_IsZenCyohyoHyojiFlag Or m_Jigyo_AllZeroResult = False Then
                            AllSelectList.Add("Shz10PerKojJ")
                        End If

                        If m_IsZenCyohyoHyojiFlag Or m_Nogyo_AllZeroResult = False Then
                            AllSelectList.Add("Shz10PerKojN")
                        End If

                        If m_IsZenCyohyoHyojiFlag Or m_Fudosan_AllZeroResult = False Then
                            AllSelectList.Add("Shz10PerKojF")
                        End If

                        If m_IsZenCyohyoHyojiFlag Or m_Uriage_AllZeroResult = False Then
                            AllSelectList.Add("Shz10PerKojU")
                        End If

                        If m_IsZenCyohyoHyojiFlag Or m_Shiire_AllZeroResult = False Then
                            AllSelectList.Add("Shz10PerKojS")
                        End If
                    End If
                    If m_KeigenTokurei5_1Kbn Then
                        AllSelectList.Add("Shz10PerTokurei1")
                    End If
                    If m_KeigenTokurei5_2Kbn Then
                        AllSelectList.Add("Shz10PerTokurei2")
                    End If
                    If m_KeigenTokurei5_3Kbn Then
                        AllSelectList.Add("Shz10PerTokurei3")
                    End If

                    '「管付き区分」がOFFで、「10%一般計算申告書」-「一般計算区分8」（仮払消費税額）がゼロである場合に、管付出力区分のチェックをＯＦＦで使用不可
                    If m_KanpuOutputKbn = True Or m_IsZenCyohyoHyojiFlag Or m_IppanKingaku8 >= 1 Then
                        AllSelectList.Add("ShzKanpuOmote")
                        AllSelectList.Add("ShzKanpuUra")
                    End If
                End If
            End If
        End If

        ' Hands the collected codes to the base class in the order they were added.
        MyBase.GetReportList(AllSelectList.ToArray)
    End Sub
    ''' <summary>
    ''' Returns True when every column named for the given schedule is zero in row 0 of its table.
    ''' The scan follows array order and stops at the first non-zero cell. Example: Fhyo4_2Kingaku1A
    ''' = 0 and Fhyo4_2Kingaku1B = 500 stop the scan at the second column with False. Only
    ''' "Fhyo4_2", "Fhyo5_2", "Fhyo1_2" and "Fhyo2_2" set DR and the column list.
    ''' </summary>
    Public Function IsCheckCyohyoAllZero(ByVal CyohyoName As String) As Boolean

        Dim CyohyoEelements() As String
        Dim Result As Boolean = True

        '作成したクラス(ShzVR030TeiOutResultData)を読み込む
        Dim DR As DataRow

        ' Each case fixes both the row and an explicit column list. A column not listed here is
        ' ignored even if it holds an amount.
        Select Case CyohyoName
            Case "Fhyo4_2"
                DR = m_ResultData.Shz10PerFhyo4_2Kani.T_Shz10PerFhyo4_2Kani(0)
                CyohyoEelements = New String() {"Fhyo4_2Kingaku1A", "Fhyo4_2Kingaku1B", "Fhyo4_2Kingaku1C", _
                                    "Fhyo4_2Kingaku1_1A", "Fhyo4_2Kingaku1_1B", "Fhyo4_2Kingaku1_1C", _
                                    "Fhyo4_2Kingaku2A", "Fhyo4_2Kingaku2B", "Fhyo4_2Kingaku2C", _
                                    "Fhyo4_2Kingaku3A", "Fhyo4_2Kingaku3B", "Fhyo4_2Kingaku3C", _
                                    "Fhyo4_2Kingaku4A", "Fhyo4_2Kingaku4B", "Fhyo4_2Kingaku4C", _
                                    "Fhyo4_2Kingaku5A", "Fhyo4_2Kingaku5B", "Fhyo4_2Kingaku5C", _
                                    "Fhyo4_2Kingaku6A", "Fhyo4_2Kingaku6B", "Fhyo4_2Kingaku6C", _
                                    "Fhyo4_2Kingaku7A", "Fhyo4_2Kingaku7B", "Fhyo4_2Kingaku7C", _
                                    "Fhyo4_2Kingaku8A", "Fhyo4_2Kingaku8B", "Fhyo4_2Kingaku8C", _
                                    "Fhyo4_2Kingaku9A", "Fhyo4_2Kingaku9B", "Fhyo4_2Kingaku9C", _
                                    "Fhyo4_2Kingaku11B", "Fhyo4_2Kingaku11C", "Fhyo4_2Kingaku12B", "Fhyo4_2Kingaku12C", _
                                    "Fhyo4_2Kingaku13B", "Fhyo4_2Kingaku13C", "Fhyo4_2Kingaku14B", "Fhyo4_2Kingaku14C", _
                                    "Fhyo4_2Kingaku15B", "Fhyo4_2Kingaku15C"}
            Case "Fhyo5_2"
                DR = m_ResultData.Shz10PerFhyo5_2Kani.T_Shz10PerFhyo5_2Kani(0)
                CyohyoEelements = New String() {"Fhyo5_2Kingaku1A", "Fhyo5_2Kingaku1B", "Fhyo5_2Kingaku1C", "Fhyo5_2Kingaku2A", "Fhyo5_2Kingaku2B", _
                                    "Fhyo5_2Kingaku2C", "Fhyo5_2Kingaku3A", "Fhyo5_2Kingaku3B", "Fhyo5_2Kingaku3C", "Fhyo5_2Kingaku4A", "Fhyo5_2Kingaku4B", _
                                    "Fhyo5_2Kingaku4C", "Fhyo5_2Kingaku5A", "Fhyo5_2Kingaku5B", "Fhyo5_2Kingaku5C", "Fhyo5_2Kingaku6A", "Fhyo5_2Kingaku6B", _
                                    "Fhyo5_2Kingaku6C", "Fhyo5_2Kingaku7A", "Fhyo5_2Kingaku7B", "Fhyo5_2Kingaku7C", "Fhyo5_2Kingaku8A", "Fhyo5_2Kingaku8B", _
                                    "Fhyo5_2Kingaku8C", "Fhyo5_2Kingaku9A", "Fhyo5_2Kingaku9B", "Fhyo5_2Kingaku9C", "Fhyo5_2Kingaku10A", "Fhyo5_2Kingaku10B", _
                                    "Fhyo5_2Kingaku10C", "Fhyo5_2Kingaku11A", "Fhyo5_2Kingaku11B", "Fhyo5_2Kingaku11C", "Fhyo5_2Kingaku12A", "Fhyo5_2Kingaku12B", _
                                    "Fhyo5_2Kingaku12C", "Fhyo5_2Kingaku13A", "Fhyo5_2Kingaku13B", "Fhyo5_2Kingaku13C", "Fhyo5_2Kingaku14A", "Fhyo5_2Kingaku14B", _
                                    "Fhyo5_2Kingaku14C", "Fhyo5_2Kingaku15A", "Fhyo5_2Kingaku15B", "Fhyo5_2Kingaku15C", "Fhyo5_2Kingaku16A", "Fhyo5_2Kingaku16B", _
                                    "Fhyo5_2Kingaku16C", "Fhyo5_2Kingaku17A", "Fhyo5_2Kingaku17B", "Fhyo5_2Kingaku17C", "Fhyo5_2Kingaku18A", "Fhyo5_2Kingaku18B", _
                                    "Fhyo5_2Kingaku18C", "Fhyo5_2Kingaku19A", "Fhyo5_2Kingaku19B", "Fhyo5_2Kingaku19C", "Fhyo5_2Kingaku20A", "Fhyo5_2Kingaku20B", _
                                    "Fhyo5_2Kingaku20C", "Fhyo5_2Kingaku21A", "Fhyo5_2Kingaku21B", "Fhyo5_2Kingaku21C", "Fhyo5_2Kingaku22A", "Fhyo5_2Kingaku22B", _
                                    "Fhyo5_2Kingaku22C", "Fhyo5_2Kingaku23A", "Fhyo5_2Kingaku23B", "Fhyo5_2Kingaku23C", "Fhyo5_2Kingaku24A", "Fhyo5_2Kingaku24B", _
                                    "Fhyo5_2Kingaku24C", "Fhyo5_2Kingaku25A", "Fhyo5_2Kingaku25B", "Fhyo5_2Kingaku25C", "Fhyo5_2Kingaku26A", "Fhyo5_2Kingaku26B", _
                                    "Fhyo5_2Kingaku26C", "Fhyo5_2Kingaku27A", "Fhyo5_2Kingaku27B", "Fhyo5_2Kingaku27C", "Fhyo5_2Kingaku28A", "Fhyo5_2Kingaku28B", _
                                    "Fhyo5_2Kingaku28C", "Fhyo5_2Kingaku29A", "Fhyo5_2Kingaku29B", "Fhyo5_2Kingaku29C", "Fhyo5_2Kingaku30A", "Fhyo5_2Kingaku30B", _
                                    "Fhyo5_2Kingaku30C", "Fhyo5_2Kingaku31A", "Fhyo5_2Kingaku31B", "Fhyo5_2Kingaku31C", "Fhyo5_2Kingaku32A", "Fhyo5_2Kingaku32B", _
                                    "Fhyo5_2Kingaku32C", "Fhyo5_2Kingaku33A", "Fhyo5_2Kingaku33B", "Fhyo5_2Kingaku33C", "Fhyo5_2Kingaku34A", "Fhyo5_2Kingaku34B", _
                                    "Fhyo5_2Kingaku34C", "Fhyo5_2Kingaku35A", "Fhyo5_2Kingaku35B", "Fhyo5_2Kingaku35C", "Fhyo5_2Kingaku36A", "Fhyo5_2Kingaku36B", _
                                    "Fhyo5_2Kingaku36C", "Fhyo5_2Kingaku37A", "Fhyo5_2Kingaku37B", "Fhyo5_2Kingaku37C"}
            Case "Fhyo1_2"
                DR = m_ResultData.Shz10PerFhyo1_2Ippan.T_Shz10PerFhyo1_2Ippan(0)
                CyohyoEelements = New String() {"Fhyo1_2Kingaku1A", "Fhyo1_2Kingaku1B", "Fhyo1_2Kingaku1C", "Fhyo1_2Kingaku1_1A", _
                                    "Fhyo1_2Kingaku1_1B", "Fhyo1_2Kingaku1_1C", "Fhyo1_2Kingaku1_2C", "Fhyo1_2Kingaku2A", "Fhyo1_2Kingaku2B", "Fhyo1_2Kingaku2C", _
                                    "Fhyo1_2Kingaku3A", "Fhyo1_2Kingaku3B", "Fhyo1_2Kingaku3C", "Fhyo1_2Kingaku4A", "Fhyo1_2Kingaku4B", "Fhyo1_2Kingaku4C", _
                                    "Fhyo1_2Kingaku5A", "Fhyo1_2Kingaku5B", "Fhyo1_2Kingaku5C", "Fhyo1_2Kingaku5_1A", "Fhyo1_2Kingaku5_1B", "Fhyo1_2Kingaku5_1C", _
                                    "Fhyo1_2Kingaku5_2C", "Fhyo1_2Kingaku6A", "Fhyo1_2Kingaku6B", "Fhyo1_2Kingaku6C", "Fhyo1_2Kingaku7A", "Fhyo1_2Kingaku7B", _
                                    "Fhyo1_2Kingaku7C", "Fhyo1_2Kingaku8A", "Fhyo1_2Kingaku8B", "Fhyo1_2Kingaku8C", "Fhyo1_2Kingaku9A", "Fhyo1_2Kingaku9B", _
                                    "Fhyo1_2Kingaku9C", "Fhyo1_2Kingaku11B", "Fhyo1_2Kingaku11C", "Fhyo1_2Kingaku12B", "Fhyo1_2Kingaku12C", "Fhyo1_2Kingaku13B", _
                                    "Fhyo1_2Kingaku13C", "Fhyo1_2Kingaku14B", "Fhyo1_2Kingaku14C", "Fhyo1_2Kingaku15B", "Fhyo1_2Kingaku15C"}
            Case "Fhyo2_2"
                DR = m_ResultData.ShzVR030Fhyo2_2Ippan.T_ShzVR030Fhyo2_2Ippan(0)
                CyohyoEelements = New String() {"Fhyo2_2Kingaku1A", "Fhyo2_2Kingaku1B", "Fhyo2_2Kingaku1C", "Fhyo2_2Kingaku9A", _
                                        "Fhyo2_2Kingaku9B", "Fhyo2_2Kingaku9C", "Fhyo2_2Kingaku10A", "Fhyo2_2Kingaku10B", "Fhyo2_2Kingaku10C", _
                                        "Fhyo2_2Kingaku11C", "Fhyo2_2Kingaku12C", "Fhyo2_2Kingaku13C", "Fhyo2_2Kingaku14A", "Fhyo2_2Kingaku14B", _
                                        "Fhyo2_2Kingaku14C", "Fhyo2_2Kingaku15A", "Fhyo2_2Kingaku15B", "Fhyo2_2Kingaku15C", "Fhyo2_2Kingaku16A", _
                                        "Fhyo2_2Kingaku16B", "Fhyo2_2Kingaku16C", "Fhyo2_2Kingaku17A", "Fhyo2_2Kingaku17B", "Fhyo2_2Kingaku17C", _
                                        "Fhyo2_2Kingaku18A", "Fhyo2_2Kingaku18B", "Fhyo2_2Kingaku18C", "Fhyo2_2Kingaku19A", "Fhyo2_2Kingaku19B", _
                                        "Fhyo2_2Kingaku19C", "Fhyo2_2Kingaku20A", "Fhyo2_2Kingaku20B", "Fhyo2_2Kingaku20C", "Fhyo2_2Kingaku21A", _
                                        "Fhyo2_2Kingaku21B", "Fhyo2_2Kingaku21C", "Fhyo2_2Kingaku22A", "Fhyo2_2Kingaku22B", "Fhyo2_2Kingaku22C", _
                                        "Fhyo2_2Kingaku23A", "Fhyo2_2Kingaku23B", "Fhyo2_2Kingaku23C", "Fhyo2_2Kingaku24A", "Fhyo2_2Kingaku24B", _
                                        "Fhyo2_2Kingaku24C", "Fhyo2_2Kingaku25A", "Fhyo2_2Kingaku25B", "Fhyo2_2Kingaku25C", "Fhyo2_2Kingaku26A", _
                                        "Fhyo2_2Kingaku26B", "Fhyo2_2Kingaku26C"}
        End Select
        Dim tmp As Decimal
        ' NDec converts each cell before the comparison. A single non-zero value is enough for the
        ' schedule to count as having data.
        For Each Sakujyo As String In CyohyoEelements
            tmp = NDec(DR.Item(Sakujyo))
            If tmp <> 0 Then
                Result = False
                Exit For
            End If
        Next
        Return Result
    End Function
    ''' <summary>
    ''' Unlike IsCheckCyohyoAllZero, this checks every cell of row 0 whose runtime type name is
    ''' "Decimal", so DBNull cells and non-Decimal columns are skipped. Example: ItemArray {"A1",
    ''' 0D, DBNull, 0D} returns True, while {"A1", 0D, 3D} returns False at index 2. Names other
    ''' than the five cases return True.
    ''' </summary>
    Private Function IsCheckDecimalAllZero(ByVal CyohyoName As String) As Boolean

        Dim Result As Boolean = True

        Select Case CyohyoName
            Case "KazeiJigyo"
                Dim dr As DataRow = m_ResultData.Shz10PerKazeiJigyo.T_Shz10PerKazeiJigyo(0)

                ' Exit For leaves the column loop at the first non-zero Decimal. An empty
                ' ItemArray keeps the initial True.
                If Not dr Is Nothing AndAlso dr.ItemArray.Count <> 0 Then
                    For i As Integer = 0 To dr.ItemArray.Count - 1
                        If TypeName(dr.ItemArray(i)) = "Decimal" Then
                            If NDec(dr.ItemArray(i)) <> 0 Then
                                Result = False
                                Exit For
                            End If
                        End If
                    Next
                End If
            ' The remaining cases repeat the same scan, each on its own table.
            Case "KazeiNogyo"
                Dim dr As DataRow = m_ResultData.Shz10PerKazeiNogyo.T_Shz10PerKazeiNogyo(0)
                If Not dr Is Nothing AndAlso dr.ItemArray.Count <> 0 Then
                    For i As Integer = 0 To dr.ItemArray.Count - 1
                        If TypeName(dr.ItemArray(i)) = "Decimal" Then
                            If NDec(dr.ItemArray(i)) <> 0 Then
                                Result = False
                                Exit For
                            End If
                        End If
                    Next
                End If
            Case "KazeiFudosan"
                Dim dr As DataRow = m_ResultData.Shz10PerKazeiFudosan.T_Shz10PerKazeiFudosan(0)
                If Not dr Is Nothing AndAlso dr.ItemArray.Count <> 0 Then
                    For i As Integer = 0 To dr.ItemArray.Count - 1
                        If TypeName(dr.ItemArray(i)) = "Decimal" Then
                            If NDec(dr.ItemArray(i)) <> 0 Then
                                Result = False
                                Exit For
                            End If
                        End If
                    Next
                End If
            Case "KazeiUriage"
                Dim dr As DataRow = m_ResultData.Shz10PerKazeiUriage.T_Shz10PerKazeiUriage(0)
                If Not dr Is Nothing AndAlso dr.ItemArray.Count <> 0 Then
                    For i As Integer = 0 To dr.ItemArray.Count - 1
                        If TypeName(dr.ItemArray(i)) = "Decimal" Then
                            If NDec(dr.ItemArray(i)) <> 0 Then
                                Result = False
                                Exit For
                            End If
                        End If
                    Next
                End If
            Case "KazeiShiire"
                Dim dr As DataRow = m_ResultData.Shz10PerKazeiShiire.T_Shz10PerKazeiShiire(0)
                If Not dr Is Nothing AndAlso dr.ItemArray.Count <> 0 Then
                    For i As Integer = 0 To dr.ItemArray.Count - 1
                        If TypeName(dr.ItemArray(i)) = "Decimal" Then
                            If NDec(dr.ItemArray(i)) <> 0 Then
                                Result = False
                                Exit For
                            End If
                        End If
                    Next
                End If
        End Select
        Return Result
    End Function

    ''' <summary>
    ''' レポート対象リストの生成
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CreateReportList()
        ' Turns every row of the sheet's DataView into a PrintShijiManualSettingInfo by column
        ' position. Column 0 is the class name, 3 the group code, 4 the form name and 5 the
        ' submission flag; 6 to 10 are the other use flags. Load calls it only for m_HojinKojinKbn
        ' False, after the full list build.
        Dim formName As String
        Dim teishutsuUse As Boolean
        Dim reportList() As PrintShijiManualSettingInfo

        Dim dv As DataView = MyBase.ReportListSheet.DataSource

        ' ReDim to Count - 1 gives one slot per row; an empty view yields a zero-length array.
        ReDim reportList(dv.Count - 1)

        For i As Integer = 0 To dv.Count - 1
            Dim dr As DataRowView = dv(i)
            formName = NStr(dr.Item(0))
            ' teishutsuUse is read before column 5 may be cleared below, so Etc1Use still follows
            ' the original value.
            teishutsuUse = NBool(dr.Item(5))

            reportList(i) = New PrintShijiManualSettingInfo()
            reportList(i).ClassNameOmote = formName
            reportList(i).FormName = NStr(dr.Item(4))
            reportList(i).GroupCode = NStr(dr.Item(3))

            ' Only these three reports keep their submission flag. On every other row, column 5 is
            ' set to DBNull in the view itself and TeishutsuUse is False.
            If formName.Equals("Shz10PerShinkokushoIppanOutputEdit") OrElse _
               formName.Equals("Shz10PerShinkokushoKaniOutputEdit") OrElse _
               formName.Equals("Shz10PerKazeihyojunOutputEdit") Then
                reportList(i).TeishutsuUse = teishutsuUse
            Else
                dr.Item(5) = DBNull.Value
                reportList(i).TeishutsuUse = False
            End If
            reportList(i).JumenUse = NBool(dr.Item(6))
            ' When the original submission flag was set and column 7 is empty, that cell is
            ' defaulted to 1 and Etc1Use is enabled. Example: a non-listed row with column 5 True
            ' and column 7 DBNull ends with column 5 DBNull, column 7 = 1, TeishutsuUse False and
            ' Etc1Use True.
            If teishutsuUse Then
                If ((dr.Item(7) Is DBNull.Value)) Then
                    dr.Item(7) = 1
                End If
                reportList(i).Etc1Use = True
            Else
                reportList(i).Etc1Use = False
            End If

            reportList(i).Etc2Use = NBool(dr.Item(8))
            reportList(i).HikaeUse = NBool(dr.Item(9))
            reportList(i).JimushoHikaeUse = NBool(dr.Item(10))

            ' Every entry gets IsActiveReports False, and the array goes back to the base class
            ' with the second argument False.
            reportList(i).IsActiveReports = False
        Next

        '委譲
        MyBase.GetReportList(reportList, False)

    End Sub

    ''' <summary>
    ''' 課税売上高が少ない時の処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ShowKazeiUriageDakaMessage() As DialogResult

        ' For m_KazeiKbn "0"/"2", KijunkikanKazeiuriage is multiplied by 1000 before the
        ' comparison. A value of 10000 gives 10,000,000 and shows Shz_Con_K_Uriage_Chk1; 10001
        ' gives 10,001,000 and shows nothing.
        If m_KazeiKbn.Equals("0") OrElse m_KazeiKbn.Equals("2") Then
            If m_ResultData.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0).KijunkikanKazeiuriage * 1000 <= 10000000 Then

                'メッセージ７２－１を表示する
                Return ShzUICommon.ShowConfirmMessage(Me, "Shz_Con_K_Uriage_Chk1", "", "")
            End If
        ElseIf m_KazeiKbn.Equals("1") Then
            ' For m_KazeiKbn "1", KaniKingaku16 is compared without scaling. Above 50,000,000
            ' shows Shz_Con_K_Uriage_Chk2, at or below 10,000,000 shows Shz_Con_K_Uriage_Chk1, and
            ' values in between show nothing. When no message is shown, the function returns
            ' DialogResult's default value, which the Activated handler does not treat as No.
            If 50000000 < m_ResultData.Shz10PerShinkokushoKani.T_Shz10PerShinkokushoKani(0).KaniKingaku16 Then

                'メッセージ７２－２を表示する
                Return ShzUICommon.ShowConfirmMessage(Me, "Shz_Con_K_Uriage_Chk2", "", "")

            ElseIf m_ResultData.Shz10PerShinkokushoKani.T_Shz10PerShinkokushoKani(0).KaniKingaku16 <= 10000000 Then

                'メッセージ７２－１を表示する
                Return ShzUICommon.ShowConfirmMessage(Me, "Shz_Con_K_Uriage_Chk1", "", "")
            End If
        End If
    End Function

    '''' <summary>
    ''' 排他登録
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub RegistExclusion()

        ' A new GUID is generated on every registration and kept in exParam for ReleaseExclusion.
        ' The other fields copy office, user, client and year ranges from UserContext.
        Me.exParam.ExclusionGuid = System.Guid.NewGuid.ToString()
        Me.exParam.JimushoID = Me.UserContext.JimushoID
        Me.exParam.UserID = Me.UserContext.User.UserID
        Me.exParam.NaibuID = Me.UserContext.Komonsaki.NaibuID
        Me.exParam.FromNendo = Me.UserContext.Komonsaki.FromBasicJigyoNendo
        Me.exParam.ToNendo = Me.UserContext.Komonsaki.ToBasicJigyoNendo
        Me.exParam.SystemFromNendo = Me.UserContext.Komonsaki.FromJigyoNendo
        Me.exParam.SystemToNendo = Me.UserContext.Komonsaki.ToJigyoNendo
        Me.exParam.SubSystemID = Me.UserContext.SubSystemID
        Me.exParam.DetailesFuncID = "ShzF"

        Dim exController As ExclusionController = New ExclusionController()
        Dim result As ExclusionResultData

        ' Registers at ExclusionLevel.Lv4. A False CheckResult shows Exclusion_Err_Komonsaki and
        ' sets IsExclusionError, which Load checks right after this call.
        result = exController.ExclusionRegister(Me.UserContext, Me.exParam, ExclusionResultData.ExclusionLevel.Lv4, False)

        If result.CheckResult = False Then
            UIUtil.ShowMessage(Me.UserContext, "Exclusion_Err_Komonsaki", "", "", "", "", "", "")
            Me.IsExclusionError = True
        End If

    End Sub

    '''' <summary>
    ''' 排他解除
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ReleaseExclusion()
        ' Checks the same exParam at ExclusionLevel.Lv1 and calls ExclusionRelease only when
        ' CheckResult is False. The release result is not read. It runs from the Closing Finally
        ' block, so it is reached even after a failed registration.
        Dim exController As ExclusionController = New ExclusionController()
        Dim result As ExclusionResultData

        result = exController.ExclusionCheck(Me.UserContext, Me.exParam, ExclusionResultData.ExclusionLevel.Lv1, False)
        If result.CheckResult = False Then
            'DBのIsExclusionを解除してください＜エラーが起きてもこの処理は続けるため、結果を見る必要なし。
            exController.ExclusionRelease(Me.UserContext, Me.exParam, True)
        End If
    End Sub

    Private Sub ShowCoronaKbn()

        ' The client info table is merged into m_SaveData first, then only the return table that
        ' matches m_KazeiKbn. SaveCoronaKbn later relies on finding row 0 in that table.
        m_SaveData.ShzKomonsakiInfo.M_CmmKomonsakiInfo.Merge(m_ResultData.ShzKomonsakiInfo.M_CmmKomonsakiInfo)

        ' m_KazeiKbn "1" uses the Kani table and every other value the Ippan table, the same split
        ' F9 uses. Row 0's CoronaKbn checks the No radio when False and the Yes radio otherwise.
        If m_KazeiKbn.Equals("1") Then
            m_SaveData.Shz10PerShinkokushoKani.T_Shz10PerShinkokushoKani.Merge(m_ResultData.Shz10PerShinkokushoKani.T_Shz10PerShinkokushoKani)
            If m_SaveData.Shz10PerShinkokushoKani.T_Shz10PerShinkokushoKani(0).CoronaKbn = False Then
                optNewCoronaKigenEnchoNo.Checked = True
            Else
                optNewCoronaKigenEnchoYes.Checked = True
            End If
        Else
            m_SaveData.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan.Merge(m_ResultData.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan)
            If m_SaveData.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0).CoronaKbn = False Then
                optNewCoronaKigenEnchoNo.Checked = True
            Else
                optNewCoronaKigenEnchoYes.Checked = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes optNewCoronaKigenEnchoYes.Checked into row 0 of the table ShowCoronaKbn merged, using
    ''' the same m_KazeiKbn split. It depends on ShowCoronaKbn having run during Load.
    ''' </summary>
    Private Sub SaveCoronaKbn()

        If m_KazeiKbn.Equals("1") Then
            m_SaveData.Shz10PerShinkokushoKani.T_Shz10PerShinkokushoKani(0).CoronaKbn = optNewCoronaKigenEnchoYes.Checked
        Else
            m_SaveData.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0).CoronaKbn = optNewCoronaKigenEnchoYes.Checked
        End If
    End Sub

    Private Sub SetDBData()

        '入力区分<コロナ限定延長適用区分>をDBに保存する
        Call Me.SaveCoronaKbn()

        ' Only the CoronaKbn change is applied to m_SaveData before SetData sends it. Closing
        ' calls this unless IsExclusionError is set.
        Call New Shz.UI.ServiceGateway2005.ShzVR030TeiOutBusinessLogicGW().SetData(Me.UserContext, m_SaveData)
    End Sub

#End Region
End Class
