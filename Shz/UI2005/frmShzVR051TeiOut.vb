' Runs a report output screen. On load it registers an exclusion lock, fetches the calculation
' result data once, caches flags from the first row of several of its tables, and decides which
' report groups the list offers. SetGroupList rebuilds that list from the cached flags and
' m_IsZenCyohyoHyojiFlag, and it is called from load, from the all-reports button and from the
' direct-print radio button, so the flags must be set before its first call. Forms whose checked
' amounts are all zero are left out of the list unless the all-reports flag is on, and their list
' cells are zeroed during load. F9 recalculates the whole data set through a service gateway
' chosen by m_KazeiKbn and queues one print entry per list row, while closing disposes the data
' and releases the lock in a Finally block.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace

Partial Public Class frmShzVR051TeiOut

#Region " 変数 "

    ''' <summary>
    ''' 計算結果データ
    ''' </summary>
    Private m_ResultData As Shz.Data2005.ShzVR051TeiOutResultData

    ''' <summary>
    ''' 画面初期表示処理時に取得した課税判断区分
    ''' </summary>
    Private m_KazeiKbn As String

    ''' <summary>
    ''' 画面初期表示処理時に取得した法人個人区分
    ''' True：個人、False：法人
    ''' </summary>
    Private m_HojinKojinKbn As Boolean

    ''' <summary>
    ''' 画面初期表示処理時に取得した申告書様式区分
    ''' 更新：一般課税申告書様式区分（0：法令様式、1：略式）
    ''' </summary>
    Private m_FuhyoYoshikiKbn As String

    ''' <summary>
    ''' 画面初期表示処理時に取得した還付明細出力区分
    ''' </summary>
    Private m_KanpuOutputKbn As Boolean

    ''' <summary>
    ''' 画面初期表示処理時に取得した一般課税（消費税及び地方消費税の合計）差引税額合計額
    ''' </summary>
    Private m_IppanKingaku8 As Decimal

    ''' <summary>
    ''' 画面初期表示処理時に取得した特例１の軽減売上割合情報
    ''' </summary>
    Private m_KeigenTokurei5_1Kbn As Boolean

    ''' <summary>
    ''' 画面初期表示処理時に取得した特例２の軽減売上割合情報
    ''' </summary>
    Private m_KeigenTokurei5_2Kbn As Boolean

    ''' <summary>
    ''' 画面初期表示処理時の２割特例区分
    ''' </summary>
    Private m_NiwaritokureiKbn As Boolean

    ''' <summary>
    ''' 副表４－２が全て０ならTrue.
    ''' </summary>
    Private m_Fhyo4_2AllZeroResult As Boolean

    ''' <summary>
    ''' 副表５－２が全て０ならTrue.
    ''' </summary>
    Private m_Fhyo5_2AllZeroResult As Boolean

    ''' <summary>
    ''' 副表１－２の金額項目がすべて０円の場合、True
    ''' </summary>
    Private m_Fhyo1_2AllZeroResult As Boolean

    ''' <summary>
    ''' 副表２－２の金額項目がすべて０円の場合、True
    ''' </summary>
    Private m_Fhyo2_2AllZeroResult As Boolean

    ''' <summary>
    ''' 課税売上（国保独自版）（事業所得者用）の金額項目がすべて０円の場合、True
    ''' </summary>
    Private m_Jigyo_AllZeroResult As Boolean

    ''' <summary>
    ''' 課税売上（国保独自版）（農業）の金額項目がすべて０円の場合、True
    ''' </summary>
    Private m_Nogyo_AllZeroResult As Boolean

    ''' <summary>
    ''' 課税売上（国保独自版）（不動産所得者用）の金額項目がすべて０円の場合、True
    ''' </summary>
    Private m_Fudosan_AllZeroResult As Boolean

    ''' <summary>
    ''' 課税売上（国保独自版）（売上）の金額項目がすべて０円の場合、True
    ''' </summary>
    Private m_Uriage_AllZeroResult As Boolean

    ''' <summary>
    ''' 課税売上（国保独自版）（仕入）の金額項目がすべて０円の場合、True
    ''' </summary>
    Private m_Shiire_AllZeroResult As Boolean

    ''' <summary>
    ''' 全帳票表示時True
    ''' </summary>
    Private m_IsZenCyohyoHyojiFlag As Boolean = True

    ''' <summary>
    ''' 起動時チェック済みならTrue
    ''' </summary>
    Private m_IsLoadCheckFlg As Boolean = False

#End Region 'End 変数

#Region " フォームロード時処理 "

    ''' <summary>
    ''' フォームロード時処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント時ステータス</param>
    ''' <remarks>フォームロード時処理制御を行う。</remarks>
    Private Sub frmShzVR051TeiOut_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Any exception from the gateway call, the row-0 reads, the zero checks or the list
        ' building lands in the Catch below, which shows the error and calls CloseMe, so a load
        ' failure ends with the form closed rather than left half set up.
        Try
            '排他処理登録します
            Me.RegistExclusion()
            ' RegistExclusion only shows its message and sets this flag, and leaves closing to
            ' this check. The early exit keeps the data fetch and list setup from running without
            ' a lock, and m_ResultData stays Nothing for the Closing handler.
            If Me.IsExclusionError Then
                Me.CloseMe()
                Exit Sub
            End If
            '結果データ取得
            m_ResultData = New Shz.UI.ServiceGateway2005.ShzVR051TeiOutBusinessLogicGW().GetData(Me.UserContext)

            '課税事業者判断情報の設定
            m_KazeiKbn = m_ResultData.ShzKomonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn
            ' Row 0 of each table is read without a row-count check, so an empty table throws here
            ' and the Catch closes the form. True in this field means an individual and False a
            ' corporation, and that choice selects the outer branch of SetGroupList and the Hojin
            ' or Kojin column written below.
            m_HojinKojinKbn = m_ResultData.ShzKomonsakiInfo.M_CmmKomonsakiInfo(0).HojinKojinKbn
            ' SetGroupList compares this only with "0" and "1". Any other value adds neither form
            ' style's attached-form groups, although the return form, KazeiH and the Tokurei or
            ' refund groups are still added.
            m_FuhyoYoshikiKbn = m_ResultData.ShzBase.T_ShzBase(0).FuhyoYoshikiKbn
            ' Together with m_IppanKingaku8 on the next line, this decides the refund-detail rows.
            ' They are zeroed and dropped only when this is False and the amount is below 1.
            m_KanpuOutputKbn = m_ResultData.ShzBase.T_ShzBase(0).KanpuOutputKbn
            ' The amount is read from the general-return table even when m_KazeiKbn is "1". In
            ' SetGroupList it matters only in the general branches, but the refund-row zeroing
            ' further down runs for every tax kind.
            m_IppanKingaku8 = m_ResultData.ShzVR051ShinkokushoIppan.T_ShzVR051ShinkokushoIppan(0).IppanKingaku8
            ' The 5_1 flag adds the Tokurei1 group in both the simplified and the general
            ' branches, and the 5_2 flag adds Tokurei2 only in the general branches. Both are
            ' ignored whenever m_NiwaritokureiKbn is True.
            m_KeigenTokurei5_1Kbn = m_ResultData.ShzBase.T_ShzBase(0).KeigenTokurei5_1Kbn
            m_KeigenTokurei5_2Kbn = m_ResultData.ShzBase.T_ShzBase(0).KeigenTokurei5_2Kbn

            '２割特例フラグ
            m_NiwaritokureiKbn = m_ResultData.ShzBase.T_ShzBase(0).NiwaritokureiKbn

            '副表4-2が全て0円の場合、出力なしに設定
            m_Fhyo4_2AllZeroResult = IsCheckCyohyoAllZero("Fhyo4_2")

            '副表5-2が全て0円の場合、出力なしに設定
            m_Fhyo5_2AllZeroResult = IsCheckCyohyoAllZero("Fhyo5_2")

            '副表１－２が全て０円の場合、出力なしに設定
            m_Fhyo1_2AllZeroResult = IsCheckCyohyoAllZero("Fhyo1_2")

            '副表２－２が全て０円の場合、出力なしに設定
            m_Fhyo2_2AllZeroResult = IsCheckCyohyoAllZero("Fhyo2_2")

            '課税売上（国保独自版）が全て０円の場合、出力なしに設定
            m_Jigyo_AllZeroResult = IsCheckDecimalAllZero("KazeiJigyo")
            ' These checks, like the one on the line above, scan every Decimal-typed value in the
            ' first row of each table instead of a fixed column list. New Decimal columns
            ' therefore take part without changes here, unlike the four attached-form checks
            ' above.
            m_Nogyo_AllZeroResult = IsCheckDecimalAllZero("KazeiNogyo")
            m_Fudosan_AllZeroResult = IsCheckDecimalAllZero("KazeiFudosan")
            m_Uriage_AllZeroResult = IsCheckDecimalAllZero("KazeiUriage")
            m_Shiire_AllZeroResult = IsCheckDecimalAllZero("KazeiShiire")

            'グループリストのセット
            SetGroupList()

            '附表4-2の項目がすべて0の場合、出力項目なしで固定にする
            If m_Fhyo4_2AllZeroResult = True Then

                ' Only the column for the current filer type is zeroed, Hojin for corporations and
                ' Kojin for individuals, while KisaiSumi and JidoSumi are zeroed in either case.
                ' These writes address list rows by report key and run after the first
                ' SetGroupList call, which saw m_IsZenCyohyoHyojiFlag still at its initial True
                ' and so listed every conditional group.
                If Not m_HojinKojinKbn Then
                    '法人出力項目なしで固定
                    Me.ReportListSheet("Shz10PerFuhyo42KaniOutputEdit", ColumnShurui.Hojin) = 0
                Else
                    '個人出力項目なしで固定
                    Me.ReportListSheet("Shz10PerFuhyo42KaniOutputEdit", ColumnShurui.Kojin) = 0
                End If
                '記載項目入力済／未入力の設定
                Me.ReportListSheet("Shz10PerFuhyo42KaniOutputEdit", ColumnShurui.KisaiSumi) = 0
                '自動計算項目入力済／未入力の設定
                Me.ReportListSheet("Shz10PerFuhyo42KaniOutputEdit", ColumnShurui.JidoSumi) = 0

            End If

            '附表5-2の項目がすべて0の場合、出力項目なしで固定にする
            If m_Fhyo5_2AllZeroResult = True Then

                ' Both 5-2 page keys share the single all-zero result, so both pages are zeroed or
                ' neither is.
                If Not m_HojinKojinKbn Then
                    '法人出力項目なしで固定
                    Me.ReportListSheet("Shz10PerFuhyo521KaniOutputEdit", ColumnShurui.Hojin) = 0
                    Me.ReportListSheet("Shz10PerFuhyo522KaniOutputEdit", ColumnShurui.Hojin) = 0
                Else
                    '個人出力項目なしで固定
                    Me.ReportListSheet("Shz10PerFuhyo521KaniOutputEdit", ColumnShurui.Kojin) = 0
                    Me.ReportListSheet("Shz10PerFuhyo522KaniOutputEdit", ColumnShurui.Kojin) = 0
                End If
                '記載項目入力済／未入力の設定
                Me.ReportListSheet("Shz10PerFuhyo521KaniOutputEdit", ColumnShurui.KisaiSumi) = 0
                '自動計算項目入力済／未入力の設定
                Me.ReportListSheet("Shz10PerFuhyo521KaniOutputEdit", ColumnShurui.JidoSumi) = 0

                '記載項目入力済／未入力の設定
                Me.ReportListSheet("Shz10PerFuhyo522KaniOutputEdit", ColumnShurui.KisaiSumi) = 0
                '自動計算項目入力済／未入力の設定
                Me.ReportListSheet("Shz10PerFuhyo522KaniOutputEdit", ColumnShurui.JidoSumi) = 0

            End If

            '消費税＿消費税（国税）（一般）
            If m_Fhyo1_2AllZeroResult = True Then

                ' Same pattern for the general-style 1-2 attached form. Its group Shz10PerF12 is
                ' added by SetGroupList only when m_FuhyoYoshikiKbn is "1" and m_NiwaritokureiKbn
                ' is False.
                If Not m_HojinKojinKbn Then
                    '法人出力項目なしで固定
                    Me.ReportListSheet("Shz10PerFuhyo12IppanOutputEdit", ColumnShurui.Hojin) = 0
                Else
                    '個人出力項目なしで固定
                    Me.ReportListSheet("Shz10PerFuhyo12IppanOutputEdit", ColumnShurui.Kojin) = 0
                End If
                '記載項目入力済／未入力の設定
                Me.ReportListSheet("Shz10PerFuhyo12IppanOutputEdit", ColumnShurui.KisaiSumi) = 0
                '自動計算項目入力済／未入力の設定
                Me.ReportListSheet("Shz10PerFuhyo12IppanOutputEdit", ColumnShurui.JidoSumi) = 0

            End If

            '消費税＿消費税（国税）（一般）
            If m_Fhyo2_2AllZeroResult = True Then

                ' Same pattern for 2-2. Its amounts come from the ShzVR051Fhyo2_2Ippan table and
                ' not from a Shz10Per table, which is why the key carries the ShzVR051 prefix.
                If Not m_HojinKojinKbn Then
                    '法人出力項目なしで固定
                    Me.ReportListSheet("ShzVR051Fuhyo22IppanOutputEdit", ColumnShurui.Hojin) = 0
                Else
                    '個人出力項目なしで固定
                    Me.ReportListSheet("ShzVR051Fuhyo22IppanOutputEdit", ColumnShurui.Kojin) = 0
                End If
                '記載項目入力済／未入力の設定
                Me.ReportListSheet("ShzVR051Fuhyo22IppanOutputEdit", ColumnShurui.KisaiSumi) = 0
                '自動計算項目入力済／未入力の設定
                Me.ReportListSheet("ShzVR051Fuhyo22IppanOutputEdit", ColumnShurui.JidoSumi) = 0

            End If

            ' 課税売上（国保独自版）（事業所得者用）が全て0円の場合、出力なしに設定
            If m_Jigyo_AllZeroResult = True Then
                ' 個人出力なしに設定
                Me.ReportListSheet("ShzVR060KazeiJigyoOutputEdit", ColumnShurui.Kojin) = 0
                ' 記載項目入力済／未入力の設定
                Me.ReportListSheet("ShzVR060KazeiJigyoOutputEdit", ColumnShurui.KisaiSumi) = 0
                ' 自動計算項目入力済／未入力の設定
                Me.ReportListSheet("ShzVR060KazeiJigyoOutputEdit", ColumnShurui.JidoSumi) = 0
            End If
            ' 課税売上（国保独自版）（農業）が全て0円の場合、出力なしに設定
            If m_Nogyo_AllZeroResult = True Then
                ' 個人出力なしに設定
                Me.ReportListSheet("ShzVR060KazeiNogyoOutputEdit", ColumnShurui.Kojin) = 0
                ' 記載項目入力済／未入力の設定
                Me.ReportListSheet("ShzVR060KazeiNogyoOutputEdit", ColumnShurui.KisaiSumi) = 0
                ' 自動計算項目入力済／未入力の設定
                Me.ReportListSheet("ShzVR060KazeiNogyoOutputEdit", ColumnShurui.JidoSumi) = 0
            End If
            ' 課税売上（国保独自版）（不動産所得者用）が全て0円の場合、出力なしに設定
            If m_Fudosan_AllZeroResult = True Then
                ' 個人出力なしに設定
                Me.ReportListSheet("ShzVR060KazeiFudosanOutputEdit", ColumnShurui.Kojin) = 0
                ' 記載項目入力済／未入力の設定
                Me.ReportListSheet("ShzVR060KazeiFudosanOutputEdit", ColumnShurui.KisaiSumi) = 0
                ' 自動計算項目入力済／未入力の設定
                Me.ReportListSheet("ShzVR060KazeiFudosanOutputEdit", ColumnShurui.JidoSumi) = 0
            End If
            ' 課税売上（国保独自版）（売上）が全て0円の場合、出力なしに設定
            If m_Uriage_AllZeroResult = True Then
                ' 個人出力なしに設定
                Me.ReportListSheet("ShzVR060KazeiUriageOutputEdit", ColumnShurui.Kojin) = 0
                ' 記載項目入力済／未入力の設定
                Me.ReportListSheet("ShzVR060KazeiUriageOutputEdit", ColumnShurui.KisaiSumi) = 0
                ' 自動計算項目入力済／未入力の設定
                Me.ReportListSheet("ShzVR060KazeiUriageOutputEdit", ColumnShurui.JidoSumi) = 0
            End If
            ' 課税売上（国保独自版）（仕入）が全て0円の場合、出力なしに設定
            If m_Shiire_AllZeroResult = True Then
                ' 個人出力なしに設定
                Me.ReportListSheet("ShzVR060KazeiShiireOutputEdit", ColumnShurui.Kojin) = 0
                ' 記載項目入力済／未入力の設定
                Me.ReportListSheet("ShzVR060KazeiShiireOutputEdit", ColumnShurui.KisaiSumi) = 0
                ' 自動計算項目入力済／未入力の設定
                Me.ReportListSheet("ShzVR060KazeiShiireOutputEdit", ColumnShurui.JidoSumi) = 0
            End If

            '還付明細の出力条件を満たさない場合、出力なしに設定
            If m_KanpuOutputKbn = False And m_IppanKingaku8 < 1 Then

                ' This block runs only when both conditions hold. For example, KanpuOutputKbn
                ' False with IppanKingaku8 = 0 zeroes the rows, while IppanKingaku8 = 1 or
                ' KanpuOutputKbn True leaves them. The test is the exact negation of the refund
                ' condition in SetGroupList once the all-reports flag is False, so the rows zeroed
                ' here are the ones that rebuild omits.
                If Not m_HojinKojinKbn Then
                    Me.ReportListSheet("ShzKanpuMeisaiOmoteOutputEdit", ColumnShurui.Hojin) = 0
                    Me.ReportListSheet("ShzKanpuMeisaiUraOutputEdit", ColumnShurui.Hojin) = 0
                Else
                    Me.ReportListSheet("ShzKanpuMeisaiOmoteOutputEdit", ColumnShurui.Kojin) = 0
                    Me.ReportListSheet("ShzKanpuMeisaiUraOutputEdit", ColumnShurui.Kojin) = 0
                End If

                '記載項目入力済／未入力の設定
                Me.ReportListSheet("ShzKanpuMeisaiOmoteOutputEdit", ColumnShurui.KisaiSumi) = 0
                '自動計算項目入力済／未入力の設定
                Me.ReportListSheet("ShzKanpuMeisaiOmoteOutputEdit", ColumnShurui.JidoSumi) = 0

                '記載項目入力済／未入力の設定
                Me.ReportListSheet("ShzKanpuMeisaiUraOutputEdit", ColumnShurui.KisaiSumi) = 0
                '自動計算項目入力済／未入力の設定
                Me.ReportListSheet("ShzKanpuMeisaiUraOutputEdit", ColumnShurui.JidoSumi) = 0

            End If

            ' From here on, rebuilds omit all-zero forms and refund groups that fail their
            ' condition. Only the all-reports button sets the flag back to True, and the
            ' SetGroupList call that follows rebuilds the list with this filtering applied.
            m_IsZenCyohyoHyojiFlag = False
            'グループリストのセット
            SetGroupList()

            ' Only individuals get the My Number output switched on. Corporations always start
            ' with the no-output radio checked, so F9 maps them to kind "0" unless the user
            ' changes the radios.
            If m_HojinKojinKbn = True Then
                'マイナンバー出力区分をTrueにする
                MyBase.IsMyNumberKbn = True
                '中区分表示
                Me.lblCyukibun.Visible = True

                ' When NBool of ParentKbn is False the panel is disabled and the no-output radio
                ' checked, so an individual without that flag also ends up with My Number kind "0"
                ' at F9.
                If Not NBool(m_ResultData.ShzKomonsakiInfo.M_CmmKomonsakiInfo(0).ParentKbn) Then
                    '親・法人区分が空かFALSEの場合、MyNumberパネルをDisableにする
                    Me.pnlMyNumber.Enabled = False
                    '選択ラジオボタンをFalseにする
                    optNotOutput.Checked = True
                End If
            Else
                'マイナンバー出力区分をFalseにする
                MyBase.IsMyNumberKbn = False
                '選択ラジオボタンをFalseにする
                optNotOutput.Checked = True
                '中区分非表示
                Me.lblCyukibun.Visible = False
            End If

            ' The submission-date control defaults to the current date converted to a Japanese
            ' era. Only the era and year combos are filled here, and F9 reads the whole control
            ' back through GetOutputTeishutsuDate.
            Dim dateUtil As New Framework.Library.DateUtil
            Dim jpn As Framework.Library.JapaneseEra
            jpn = dateUtil.ToJapaneseEra(Date.Now)
            Me.txtTeishutsuDate.cmbEra.Text = jpn.Era
            Me.txtTeishutsuDate.cmbYear.Text = jpn.Year.ToString()

            ' The handler is attached at the end of load rather than through Handles, so no
            ' CheckedChanged raised on optDirectPrint before this point rebuilds the list. If load
            ' fails before this line, the handler is never attached.
            AddHandler Me.optDirectPrint.CheckedChanged, AddressOf Me.optDirectPrint_CheckedChanged

        Catch ex As Exception
            ' The message is shown before CloseMe, so the user sees the cause before the form goes
            ' away. The exception object is passed so its details can be shown.
            UIUtil.ShowErrorMessage("画面をロードする時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            MyBase.CloseMe()
        End Try
    End Sub

#End Region 'End System.Windows.Forms.Control.Load イベント発生時

#Region " 起動時イベント処理 "

    ''' <summary>
    ''' 起動時イベント処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント時ステータス</param>
    ''' <remarks></remarks>
    Private Sub frmShzVR051TeiOut_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Activated
        ' Unlike load, a failure here only shows a message and leaves the form open.
        Try
            ' Activated fires on every activation, and the flag limits the sales check to the
            ' first one. It is set before the prompt because closing a modal dialog reactivates
            ' this form, and an unset flag at that moment would run the check again.
            If Not m_IsLoadCheckFlg Then
                m_IsLoadCheckFlg = True
                ' 課税売上（国保独自版）売上高他入力チェック
                ' YESの場合フォーカスが当たり、帳票抽出処理が実行される。
                ' NOの場合は、一覧に戻る
                If ShowKazeiUriageDakaMessage() = System.Windows.Forms.DialogResult.No Then
                    ' ShowKazeiUriageDakaMessage prompts only when m_KazeiKbn is "1" and
                    ' KaniKingaku16 exceeds 50,000,000, so 50,000,001 prompts and exactly
                    ' 50,000,000 does not. Without a prompt it returns the default DialogResult,
                    ' which is not No, so the form stays open. A No answer closes the form, which
                    ' runs the Closing handler and releases the lock.
                    MyBase.Close()

                End If

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region ' End 起動時イベント処理

#Region " 直接印刷ラジオボタンのサブルーチン "

    ''' <summary>
    ''' 直接印刷ラジオボタンのサブルーチン
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント時ステータス</param>
    ''' <remarks></remarks>
    Private Sub optDirectPrint_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        Try

            ' The JimushoHikae checkbox is visible exactly when direct print is unchecked. The
            ' rebuild that follows keeps the current all-reports flag, because SetGroupList only
            ' reads it and never changes it.
            If Me.optDirectPrint.Checked = False Then
                '所轄使用（バンド付き）チェックボックス表示
                MyBase.JimushoHikaeVisible = True
            ElseIf Me.optDirectPrint.Checked = True Then
                '所轄使用（バンド付き）チェックボックス非表示
                MyBase.JimushoHikaeVisible = False
            End If

            'グループリストのセット
            SetGroupList()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region ' End 直接印刷ラジオボタンのサブルーチン

#Region " 全帳票表示ボタン押下イベント "

    ''' <summary>
    ''' 全帳票表示ボタン押下イベント
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント時ステータス</param>
    ''' <remarks></remarks>
    Private Sub btnZenCyohyoHyoji_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZenCyohyoHyoji.Click
        ' Nothing in this form clears the flag again after load, so after this press every later
        ' rebuild, including those from the direct-print radio, lists all groups whatever the
        ' all-zero results say.
        m_IsZenCyohyoHyojiFlag = True
        'グループリストのセット
        SetGroupList()
    End Sub

#End Region

#Region " F9キー押下時処理 "

    ''' <summary>
    ''' F9キー押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmShzVR051TeiOut_F9KeyDown() Handles Me.F9KeyDown
        Try

            ' Validate runs validation on the active control, so a value still being edited, such
            ' as the submission date, is committed before the controls are read below.
            Me.Validate()

            '取得用クラス生成
            Dim reportDataHolder As New Shz.Data2005.ShzReportDataHolderData

            ' 画面から取得してセット
            reportDataHolder = ShzUICommon.GetOutputTeishutsuDate(Me.txtTeishutsuDate)

            ' The gateway call below is picked by m_KazeiKbn, "0" or "2" for the general
            ' calculation and "1" for the simplified one. Both receive the full data set from
            ' m_ResultData, and the returned data set is shared by the My Number lookup and every
            ' print entry.
            Dim dsData As DataSet

            '簡易・一般課税申告書　申告書様式分岐処理
            If m_KazeiKbn.Equals("0") OrElse m_KazeiKbn.Equals("2") Then
                'JIDO一般課税第１表・２表計算処理
                dsData = New Shz.UI.ServiceGateway2005.ShzHonsokuInputBusinessLogicGW().CalcIppanAll(Me.UserContext, m_ResultData.GetAllDataSet)
            ElseIf m_KazeiKbn.Equals("1") Then
                'JIDO簡易課税第１表・２表計算処理
                dsData = New Shz.UI.ServiceGateway2005.ShzKaniInputBusinessLogicGW().CalcKaniAll(Me.UserContext, m_ResultData.GetAllDataSet)
            End If

            ' マイナンバー出力区分の取得
            Dim MyNumberKbn As String
            ' The three radios map to kinds "0", "1" and "2". The Else covers every case where
            ' neither of the first two is checked, so kind "2" is also sent if no radio is checked
            ' at all.
            If Me.optNotOutput.Checked = True Then
                ' 出力しないにチェックが入っている場合、0をセット
                MyNumberKbn = "0"
            ElseIf Me.optOutput.Checked = True Then
                ' 出力一覧の場合、1をセット
                MyNumberKbn = "1"
            Else
                ' 出力作成の場合、2をセット
                MyNumberKbn = "2"
            End If

            ' マイナンバー出力情報取得（小項目名、大項目名）
            reportDataHolder.MyNumber = ShzUICommon.GetOutputMyNumber(Me.UserContext, MyNumberKbn, dsData.Tables("M_CmmKomonsakiInfo"),
                ShzUICommon.CheckOutputHojinNumber(dsData))


            ' 画面から取得し、セット
            reportDataHolder.PrintKbn = Me.optKomokuPrint1.Checked

            '一覧よりヘッダ情報を取得
            Dim printInfo As New Framework.Report.Engine.PrintShijiDataInfo
            ' Each list row becomes one print entry keyed by its column-0 value, so the entries
            ' follow whatever SetGroupList last put in the list. With MaxRows = 0 the loop does
            ' not run and printInfo stays empty.
            For intRowCnt As Integer = 0 To Me.ReportListSheet.MaxRows - 1

                ' NStr turns the cell value into the string key. All entries share the same dsData
                ' and reportDataHolder instances, so the PrintKbn and My Number settings apply to
                ' every report.
                printInfo.Add(NStr(Me.ReportListSheet(0, intRowCnt).Value), dsData, reportDataHolder)

            Next

            ' Printing starts only after every list row has been added to printInfo.
            Me.ReportStartCallingAuto(printInfo)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region 'End Ｆ９キー押下時処理

#Region " F12キー押下時処理 "

    ''' <summary>
    ''' F12キー押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmShzVR051TeiOut_F12KeyDown() Handles Me.F12KeyDown
        Try
            '終了処理
            MyBase.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region ' End F12キー押下時処理

#Region " SF12キー押下時処理 "

    ''' <summary>
    ''' SF12キー押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmShzVR051TeiOut_SF12KeyDown() Handles Me.SF12KeyDown
        ' Unlike F12, which closes only this form, SF12 asks the shared FormController instance to
        ' close all forms.
        Try
            '全終了処理
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region 'End SF12キー押下時処理

#Region " 画面閉じる時処理 "

    ''' <summary>
    ''' 画面閉じる時処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント時ステータス</param>
    ''' <remarks></remarks>
    Private Sub frmShzVR051TeiOut_Closing(ByVal sender As Object, ByVal e As ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' The Return on an exclusion error still passes through Finally, so data disposal and
        ' ReleaseExclusion run on every close, including the close that follows a failed lock in
        ' load.
        Try
            If Me.IsExclusionError Then
                Return
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally

            ' The null check covers a load that stopped before GetData assigned the field, such as
            ' one with an exclusion error. Clearing the field afterwards means a later pass
            ' through this block skips Dispose.
            If Not m_ResultData Is Nothing Then
                m_ResultData.Dispose()
                m_ResultData = Nothing
            End If

            ' The release looks up the lock with the same exParam that RegistExclusion filled,
            ' GUID included, so the lookup targets the registration made by this form instance.
            Me.ReleaseExclusion()
        End Try
    End Sub

#End Region ' End 画面を閉じる前処理

#Region " グループリスト設定 "

    ''' <summary>
    ''' グループリストのセット
    ''' </summary>
    Private Sub SetGroupList()

        '追加グループ用リスト
        Dim nameList As New List(Of String)

        '法人個人
        If Not m_HojinKojinKbn Then
            ' Corporation branch, taken when m_HojinKojinKbn is False. "1" takes the simplified
            ' set, and "0" and "2" share the general set. Any other tax kind adds nothing, so
            ' GetReportList receives an empty array.
            If m_KazeiKbn.Equals("1") Then
                ' The return form group and Shz10PerKazeiH are added whatever the flags in each
                ' tax-kind branch.
                nameList.Add("ShzVR051ShinK")
                nameList.Add("Shz10PerKazeiH")
                ' With Niwaritokurei on, the single ShzVR051F6 group replaces every attached-form
                ' group and the Tokurei1 group.
                If m_NiwaritokureiKbn.Equals(True) Then
                    nameList.Add("ShzVR051F6")
                Else
                    ' Style "0" adds three ShzVR030 groups with no zero filtering. Style "1" adds
                    ' the Shz10Per groups, and there only the -2 forms can be left out.
                    If m_FuhyoYoshikiKbn.Equals("0") Then
                        nameList.Add("ShzVR030F43")
                        nameList.Add("ShzVR030F53P1")
                        nameList.Add("ShzVR030F53P2")
                    ElseIf m_FuhyoYoshikiKbn.Equals("1") Then
                        nameList.Add("Shz10PerF41")
                        ' The group is included in all-reports mode or when the 4-2 check found a
                        ' nonzero amount. For example, after load with every checked 4-2 amount at
                        ' zero, the flag is False and the result True, so Shz10PerF42 is left out.
                        If m_IsZenCyohyoHyojiFlag = True OrElse m_Fhyo4_2AllZeroResult = False Then
                            nameList.Add("Shz10PerF42")
                        End If
                        nameList.Add("Shz10PerF51P1")
                        nameList.Add("Shz10PerF51P2")
                        ' Both 5-2 pages depend on the one result, so they are added or omitted
                        ' together.
                        If m_IsZenCyohyoHyojiFlag = True OrElse m_Fhyo5_2AllZeroResult = False Then
                            nameList.Add("Shz10PerF52P1")
                            nameList.Add("Shz10PerF52P2")
                        End If
                    End If
                    If m_KeigenTokurei5_1Kbn Then
                        nameList.Add("Shz10PerTokurei1")
                    End If
                End If

            ElseIf m_KazeiKbn.Equals("0") OrElse m_KazeiKbn.Equals("2") Then
                ' General branch for corporations, taken for both "0" and "2".
                nameList.Add("ShzVR051ShinI")
                nameList.Add("Shz10PerKazeiH")

                If m_NiwaritokureiKbn.Equals(True) Then
                    nameList.Add("ShzVR051F6")
                Else
                    If m_FuhyoYoshikiKbn.Equals("0") Then
                        nameList.Add("ShzVR030F13")
                        nameList.Add("ShzVR051F23")
                    ElseIf m_FuhyoYoshikiKbn.Equals("1") Then
                        nameList.Add("Shz10PerF11")

                        ' Same rule as the 4-2 group: Shz10PerF12 is left out only when the flag
                        ' is False and every checked 1-2 column is zero.
                        If m_IsZenCyohyoHyojiFlag = True OrElse m_Fhyo1_2AllZeroResult = False Then
                            nameList.Add("Shz10PerF12")
                        End If

                        '# 1-0020-10 Add Start
                        nameList.Add("ShzVR051F21")
                        ' ShzVR051F21 is always added under style "1". Only F22 depends on the 2-2
                        ' zero check.
                        If m_IsZenCyohyoHyojiFlag = True OrElse m_Fhyo2_2AllZeroResult = False Then
                            nameList.Add("ShzVR051F22")
                        End If
                        '# 1-0020-10 Add End
                    End If
                    If m_KeigenTokurei5_1Kbn Then
                        nameList.Add("Shz10PerTokurei1")
                    End If
                    ' Tokurei2 is offered only in the general branches, for corporations and
                    ' individuals alike.
                    If m_KeigenTokurei5_2Kbn Then
                        nameList.Add("Shz10PerTokurei2")
                    End If
                    '還付明細が表示条件を満たしている時
                    If m_KanpuOutputKbn = True OrElse m_IsZenCyohyoHyojiFlag OrElse m_IppanKingaku8 >= 1 Then
                        ' Both refund groups are added together when any of the three conditions
                        ' holds. This sits inside the non-Niwaritokurei branch, so the refund
                        ' groups never appear under that option, even in all-reports mode.
                        nameList.Add("ShzKanpuOmote")
                        nameList.Add("ShzKanpuUra")
                    End If

                End If
            End If
        ElseIf m_HojinKojinKbn = True Then

            ' homonKbn is the first GeneralData entry of the form's DataHolder, which must be a
            ' GeneralDataHolder or the CType throws. Only "1" adds the ShzVR060 groups, and the
            ' value is read only in this individual branch.
            Dim homonKbn As String = NStr(CType(Me.DataHolder, Framework.UI.GeneralDataHolder).GeneralData(0))

            ' The individual branches mirror the corporate ones but add the ShzVR060 groups when
            ' homonKbn is "1". Those groups are added whether or not Niwaritokurei is on.
            If m_KazeiKbn.Equals("1") Then
                nameList.Add("ShzVR051ShinK")
                nameList.Add("Shz10PerKazeiH")

                If m_NiwaritokureiKbn.Equals(True) Then
                    nameList.Add("ShzVR051F6")
                Else
                    If m_FuhyoYoshikiKbn.Equals("0") Then       '申告書様式区分　０：法令様式
                        nameList.Add("ShzVR030F43")
                        nameList.Add("ShzVR030F53P1")
                        nameList.Add("ShzVR030F53P2")

                    ElseIf m_FuhyoYoshikiKbn.Equals("1") Then   '申告書様式区分　１：略式
                        nameList.Add("Shz10PerF41")
                        If m_IsZenCyohyoHyojiFlag = True OrElse m_Fhyo4_2AllZeroResult = False Then
                            nameList.Add("Shz10PerF42")
                        End If
                        nameList.Add("Shz10PerF51P1")
                        nameList.Add("Shz10PerF51P2")
                        If m_IsZenCyohyoHyojiFlag = True OrElse m_Fhyo5_2AllZeroResult = False Then
                            nameList.Add("Shz10PerF52P1")
                            nameList.Add("Shz10PerF52P2")
                        End If
                    End If
                End If

                '国保独自版を出力する場合
                If homonKbn.Equals("1") Then
                    ' Each ShzVR060 group follows the attached-form rule: it is added in
                    ' all-reports mode or when its table's first row holds a nonzero Decimal
                    ' value.
                    If m_IsZenCyohyoHyojiFlag = True OrElse m_Jigyo_AllZeroResult = False Then
                        nameList.Add("ShzVR060KojJ")
                    End If
                    If m_IsZenCyohyoHyojiFlag = True OrElse m_Nogyo_AllZeroResult = False Then
                        nameList.Add("ShzVR060KojN")
                    End If
                    If m_IsZenCyohyoHyojiFlag = True OrElse m_Fudosan_AllZeroResult = False Then
                        nameList.Add("ShzVR060KojF")
                    End If
                    If m_IsZenCyohyoHyojiFlag = True OrElse m_Uriage_AllZeroResult = False Then
                        nameList.Add("ShzVR060KojU")
                    End If
                    If m_IsZenCyohyoHyojiFlag = True OrElse m_Shiire_AllZeroResult = False Then
                        nameList.Add("ShzVR060KojS")
                    End If

                End If

                ' Here the Niwaritokurei test is a separate If placed after the ShzVR060 groups,
                ' so Tokurei1 is appended after them in the list.
                If m_NiwaritokureiKbn.Equals(False) Then
                    If m_KeigenTokurei5_1Kbn Then
                        nameList.Add("Shz10PerTokurei1")
                    End If
                End If

            ElseIf m_KazeiKbn.Equals("0") OrElse m_KazeiKbn.Equals("2") Then
                nameList.Add("ShzVR051ShinI")
                nameList.Add("Shz10PerKazeiH")

                If m_NiwaritokureiKbn.Equals(True) Then
                    nameList.Add("ShzVR051F6")
                Else
                    If m_FuhyoYoshikiKbn.Equals("0") Then
                        nameList.Add("ShzVR030F13")
                        nameList.Add("ShzVR051F23")
                    ElseIf m_FuhyoYoshikiKbn.Equals("1") Then
                        nameList.Add("Shz10PerF11")

                        If m_IsZenCyohyoHyojiFlag = True OrElse m_Fhyo1_2AllZeroResult = False Then
                            nameList.Add("Shz10PerF12")
                        End If

                        ' 1-0020-10 Add Start
                        nameList.Add("ShzVR051F21")
                        If m_IsZenCyohyoHyojiFlag = True OrElse m_Fhyo2_2AllZeroResult = False Then
                            nameList.Add("ShzVR051F22")
                        End If
                        ' 1-0020-10 Add End
                    End If
                End If
                '国保独自版を出力する場合
                If homonKbn.Equals("1") Then
                    If m_IsZenCyohyoHyojiFlag = True OrElse m_Jigyo_AllZeroResult = False Then
                        nameList.Add("ShzVR060KojJ")
                    End If
                    If m_IsZenCyohyoHyojiFlag = True OrElse m_Nogyo_AllZeroResult = False Then
                        nameList.Add("ShzVR060KojN")
                    End If
                    If m_IsZenCyohyoHyojiFlag = True OrElse m_Fudosan_AllZeroResult = False Then
                        nameList.Add("ShzVR060KojF")
                    End If
                    If m_IsZenCyohyoHyojiFlag = True OrElse m_Uriage_AllZeroResult = False Then
                        nameList.Add("ShzVR060KojU")
                    End If
                    If m_IsZenCyohyoHyojiFlag = True OrElse m_Shiire_AllZeroResult = False Then
                        nameList.Add("ShzVR060KojS")
                    End If

                End If

                ' Tokurei and refund groups come after the ShzVR060 groups in the individual
                ' general branch. As in the corporate branch, the refund groups stay out while
                ' Niwaritokurei is on.
                If m_NiwaritokureiKbn.Equals(False) Then
                    If m_KeigenTokurei5_1Kbn Then
                        nameList.Add("Shz10PerTokurei1")
                    End If
                    If m_KeigenTokurei5_2Kbn Then
                        nameList.Add("Shz10PerTokurei2")
                    End If
                    '還付明細が表示条件を満たしている時
                    If m_KanpuOutputKbn = True OrElse m_IsZenCyohyoHyojiFlag OrElse m_IppanKingaku8 >= 1 Then
                        nameList.Add("ShzKanpuOmote")
                        nameList.Add("ShzKanpuUra")
                    End If
                End If
            End If
        End If

        'リストを元にグループを生成する
        Me.GetReportList(nameList.ToArray)

    End Sub

#End Region ' End グループリスト設定

#Region " 空白データチェック "

    ''' <summary>
    ''' 空白データチェック
    ''' </summary>
    ''' <param name="CyohyoName">帳表名称</param>
    ''' <returns>true:０データのみ false:データあり</returns>
    ''' <remarks></remarks>
    Public Function IsCheckCyohyoAllZero(ByVal CyohyoName As String) As Boolean
        Dim wCheckItemList() As String = Nothing
        ' Starts True and flips to False only at the first nonzero listed column, so a row whose
        ' listed columns are all zero returns True.
        Dim blnResult As Boolean = True
        Dim dRow As DataRow = Nothing
        Dim colName As String

        ' Each case fixes both the row and the column list, and only the first row of each table
        ' is examined.
        Select Case CyohyoName

            '副表4-2
            Case "Fhyo4_2"
                dRow = m_ResultData.Shz10PerFhyo4_2Kani.T_Shz10PerFhyo4_2Kani(0)
                wCheckItemList = {"Fhyo4_2Kingaku1A",
                                  "Fhyo4_2Kingaku1B",
                                  "Fhyo4_2Kingaku1C",
                                  "Fhyo4_2Kingaku1_1A",
                                  "Fhyo4_2Kingaku1_1B",
                                  "Fhyo4_2Kingaku1_1C",
                                  "Fhyo4_2Kingaku2A",
                                  "Fhyo4_2Kingaku2B",
                                  "Fhyo4_2Kingaku2C",
                                  "Fhyo4_2Kingaku3A",
                                  "Fhyo4_2Kingaku3B",
                                  "Fhyo4_2Kingaku3C",
                                  "Fhyo4_2Kingaku4A",
                                  "Fhyo4_2Kingaku4B",
                                  "Fhyo4_2Kingaku4C",
                                  "Fhyo4_2Kingaku5A",
                                  "Fhyo4_2Kingaku5B",
                                  "Fhyo4_2Kingaku5C",
                                  "Fhyo4_2Kingaku6A",
                                  "Fhyo4_2Kingaku6B",
                                  "Fhyo4_2Kingaku6C",
                                  "Fhyo4_2Kingaku7A",
                                  "Fhyo4_2Kingaku7B",
                                  "Fhyo4_2Kingaku7C",
                                  "Fhyo4_2Kingaku8A",
                                  "Fhyo4_2Kingaku8B",
                                  "Fhyo4_2Kingaku8C",
                                  "Fhyo4_2Kingaku9A",
                                  "Fhyo4_2Kingaku9B",
                                  "Fhyo4_2Kingaku9C",
                                  "Fhyo4_2Kingaku11B",
                                  "Fhyo4_2Kingaku11C",
                                  "Fhyo4_2Kingaku12B",
                                  "Fhyo4_2Kingaku12C",
                                  "Fhyo4_2Kingaku13B",
                                  "Fhyo4_2Kingaku13C",
                                  "Fhyo4_2Kingaku14B",
                                  "Fhyo4_2Kingaku14C",
                                  "Fhyo4_2Kingaku15B",
                                  "Fhyo4_2Kingaku15C"}

            '副表5-2
            Case "Fhyo5_2"
                dRow = m_ResultData.Shz10PerFhyo5_2Kani.T_Shz10PerFhyo5_2Kani(0)
                wCheckItemList = {"Fhyo5_2Kingaku1A",
                                  "Fhyo5_2Kingaku1B",
                                  "Fhyo5_2Kingaku1C",
                                  "Fhyo5_2Kingaku2A",
                                  "Fhyo5_2Kingaku2B",
                                  "Fhyo5_2Kingaku2C",
                                  "Fhyo5_2Kingaku3A",
                                  "Fhyo5_2Kingaku3B",
                                  "Fhyo5_2Kingaku3C",
                                  "Fhyo5_2Kingaku4A",
                                  "Fhyo5_2Kingaku4B",
                                  "Fhyo5_2Kingaku4C",
                                  "Fhyo5_2Kingaku5A",
                                  "Fhyo5_2Kingaku5B",
                                  "Fhyo5_2Kingaku5C",
                                  "Fhyo5_2Kingaku6A",
                                  "Fhyo5_2Kingaku6B",
                                  "Fhyo5_2Kingaku6C",
                                  "Fhyo5_2Kingaku7A",
                                  "Fhyo5_2Kingaku7B",
                                  "Fhyo5_2Kingaku7C",
                                  "Fhyo5_2Kingaku8A",
                                  "Fhyo5_2Kingaku8B",
                                  "Fhyo5_2Kingaku8C",
                                  "Fhyo5_2Kingaku9A",
                                  "Fhyo5_2Kingaku9B",
                                  "Fhyo5_2Kingaku9C",
                                  "Fhyo5_2Kingaku10A",
                                  "Fhyo5_2Kingaku10B",
                                  "Fhyo5_2Kingaku10C",
                                  "Fhyo5_2Kingaku11A",
                                  "Fhyo5_2Kingaku11B",
                                  "Fhyo5_2Kingaku11C",
                                  "Fhyo5_2Kingaku12A",
                                  "Fhyo5_2Kingaku12B",
                                  "Fhyo5_2Kingaku12C",
                                  "Fhyo5_2Kingaku13A",
                                  "Fhyo5_2Kingaku13B",
                                  "Fhyo5_2Kingaku13C",
                                  "Fhyo5_2Kingaku14A",
                                  "Fhyo5_2Kingaku14B",
                                  "Fhyo5_2Kingaku14C",
                                  "Fhyo5_2Kingaku15A",
                                  "Fhyo5_2Kingaku15B",
                                  "Fhyo5_2Kingaku15C",
                                  "Fhyo5_2Kingaku16A",
                                  "Fhyo5_2Kingaku16B",
                                  "Fhyo5_2Kingaku16C",
                                  "Fhyo5_2Kingaku17A",
                                  "Fhyo5_2Kingaku17B",
                                  "Fhyo5_2Kingaku17C",
                                  "Fhyo5_2Kingaku18A",
                                  "Fhyo5_2Kingaku18B",
                                  "Fhyo5_2Kingaku18C",
                                  "Fhyo5_2Kingaku19A",
                                  "Fhyo5_2Kingaku19B",
                                  "Fhyo5_2Kingaku19C",
                                  "Fhyo5_2Kingaku20A",
                                  "Fhyo5_2Kingaku20B",
                                  "Fhyo5_2Kingaku20C",
                                  "Fhyo5_2Kingaku21A",
                                  "Fhyo5_2Kingaku21B",
                                  "Fhyo5_2Kingaku21C",
                                  "Fhyo5_2Kingaku22A",
                                  "Fhyo5_2Kingaku22B",
                                  "Fhyo5_2Kingaku22C",
                                  "Fhyo5_2Kingaku23A",
                                  "Fhyo5_2Kingaku23B",
                                  "Fhyo5_2Kingaku23C",
                                  "Fhyo5_2Kingaku24A",
                                  "Fhyo5_2Kingaku24B",
                                  "Fhyo5_2Kingaku24C",
                                  "Fhyo5_2Kingaku25A",
                                  "Fhyo5_2Kingaku25B",
                                  "Fhyo5_2Kingaku25C",
                                  "Fhyo5_2Kingaku26A",
                                  "Fhyo5_2Kingaku26B",
                                  "Fhyo5_2Kingaku26C",
                                  "Fhyo5_2Kingaku27A",
                                  "Fhyo5_2Kingaku27B",
                                  "Fhyo5_2Kingaku27C",
                                  "Fhyo5_2Kingaku28A",
                                  "Fhyo5_2Kingaku28B",
                                  "Fhyo5_2Kingaku28C",
                                  "Fhyo5_2Kingaku29A",
                                  "Fhyo5_2Kingaku29B",
                                  "Fhyo5_2Kingaku29C",
                                  "Fhyo5_2Kingaku30A",
                                  "Fhyo5_2Kingaku30B",
                                  "Fhyo5_2Kingaku30C",
                                  "Fhyo5_2Kingaku31A",
                                  "Fhyo5_2Kingaku31B",
                                  "Fhyo5_2Kingaku31C",
                                  "Fhyo5_2Kingaku32A",
                                  "Fhyo5_2Kingaku32B",
                                  "Fhyo5_2Kingaku32C",
                                  "Fhyo5_2Kingaku33A",
                                  "Fhyo5_2Kingaku33B",
                                  "Fhyo5_2Kingaku33C",
                                  "Fhyo5_2Kingaku34A",
                                  "Fhyo5_2Kingaku34B",
                                  "Fhyo5_2Kingaku34C",
                                  "Fhyo5_2Kingaku35A",
                                  "Fhyo5_2Kingaku35B",
                                  "Fhyo5_2Kingaku35C",
                                  "Fhyo5_2Kingaku36A",
                                  "Fhyo5_2Kingaku36B",
                                  "Fhyo5_2Kingaku36C",
                                  "Fhyo5_2Kingaku37A",
                                  "Fhyo5_2Kingaku37B",
                                  "Fhyo5_2Kingaku37C"}

            '副表１－２
            Case "Fhyo1_2"
                dRow = m_ResultData.Shz10PerFhyo1_2Ippan.T_Shz10PerFhyo1_2Ippan(0)
                wCheckItemList = {"Fhyo1_2Kingaku1A",
                                  "Fhyo1_2Kingaku1B",
                                  "Fhyo1_2Kingaku1C",
                                  "Fhyo1_2Kingaku1_1A",
                                  "Fhyo1_2Kingaku1_1B",
                                  "Fhyo1_2Kingaku1_1C",
                                  "Fhyo1_2Kingaku1_2C",
                                  "Fhyo1_2Kingaku2A",
                                  "Fhyo1_2Kingaku2B",
                                  "Fhyo1_2Kingaku2C",
                                  "Fhyo1_2Kingaku3A",
                                  "Fhyo1_2Kingaku3B",
                                  "Fhyo1_2Kingaku3C",
                                  "Fhyo1_2Kingaku4A",
                                  "Fhyo1_2Kingaku4B",
                                  "Fhyo1_2Kingaku4C",
                                  "Fhyo1_2Kingaku5A",
                                  "Fhyo1_2Kingaku5B",
                                  "Fhyo1_2Kingaku5C",
                                  "Fhyo1_2Kingaku5_1A",
                                  "Fhyo1_2Kingaku5_1B",
                                  "Fhyo1_2Kingaku5_1C",
                                  "Fhyo1_2Kingaku5_2C",
                                  "Fhyo1_2Kingaku6A",
                                  "Fhyo1_2Kingaku6B",
                                  "Fhyo1_2Kingaku6C",
                                  "Fhyo1_2Kingaku7A",
                                  "Fhyo1_2Kingaku7B",
                                  "Fhyo1_2Kingaku7C",
                                  "Fhyo1_2Kingaku8A",
                                  "Fhyo1_2Kingaku8B",
                                  "Fhyo1_2Kingaku8C",
                                  "Fhyo1_2Kingaku9A",
                                  "Fhyo1_2Kingaku9B",
                                  "Fhyo1_2Kingaku9C",
                                  "Fhyo1_2Kingaku11B",
                                  "Fhyo1_2Kingaku11C",
                                  "Fhyo1_2Kingaku12B",
                                  "Fhyo1_2Kingaku12C",
                                  "Fhyo1_2Kingaku13B",
                                  "Fhyo1_2Kingaku13C",
                                  "Fhyo1_2Kingaku14B",
                                  "Fhyo1_2Kingaku14C",
                                  "Fhyo1_2Kingaku15B",
                                  "Fhyo1_2Kingaku15C"}

            '副表２－２（一般）
            Case "Fhyo2_2"
                dRow = m_ResultData.ShzVR051Fhyo2_2Ippan.T_ShzVR051Fhyo2_2Ippan(0)
                wCheckItemList = {"Fhyo2_2Kingaku1A",
                                  "Fhyo2_2Kingaku1B",
                                  "Fhyo2_2Kingaku1C",
                                  "Fhyo2_2Kingaku9A",
                                  "Fhyo2_2Kingaku9B",
                                  "Fhyo2_2Kingaku9C",
                                  "Fhyo2_2Kingaku10A",
                                  "Fhyo2_2Kingaku10B",
                                  "Fhyo2_2Kingaku10C",
                                  "Fhyo2_2Kingaku11A",
                                  "Fhyo2_2Kingaku11B",
                                  "Fhyo2_2Kingaku11C",
                                  "Fhyo2_2Kingaku12A",
                                  "Fhyo2_2Kingaku12B",
                                  "Fhyo2_2Kingaku12C",
                                  "Fhyo2_2Kingaku13C",
                                  "Fhyo2_2Kingaku14C",
                                  "Fhyo2_2Kingaku15C",
                                  "Fhyo2_2Kingaku16A",
                                  "Fhyo2_2Kingaku16B",
                                  "Fhyo2_2Kingaku16C",
                                  "Fhyo2_2Kingaku17A",
                                  "Fhyo2_2Kingaku17B",
                                  "Fhyo2_2Kingaku17C",
                                  "Fhyo2_2Kingaku18A",
                                  "Fhyo2_2Kingaku18B",
                                  "Fhyo2_2Kingaku18C",
                                  "Fhyo2_2Kingaku19A",
                                  "Fhyo2_2Kingaku19B",
                                  "Fhyo2_2Kingaku19C",
                                  "Fhyo2_2Kingaku20A",
                                  "Fhyo2_2Kingaku20B",
                                  "Fhyo2_2Kingaku20C",
                                  "Fhyo2_2Kingaku21A",
                                  "Fhyo2_2Kingaku21B",
                                  "Fhyo2_2Kingaku21C",
                                  "Fhyo2_2Kingaku22A",
                                  "Fhyo2_2Kingaku22B",
                                  "Fhyo2_2Kingaku22C",
                                  "Fhyo2_2Kingaku23A",
                                  "Fhyo2_2Kingaku23B",
                                  "Fhyo2_2Kingaku23C",
                                  "Fhyo2_2Kingaku24A",
                                  "Fhyo2_2Kingaku24B",
                                  "Fhyo2_2Kingaku24C",
                                  "Fhyo2_2Kingaku25A",
                                  "Fhyo2_2Kingaku25B",
                                  "Fhyo2_2Kingaku25C",
                                  "Fhyo2_2Kingaku26A",
                                  "Fhyo2_2Kingaku26B",
                                  "Fhyo2_2Kingaku26C",
                                  "Fhyo2_2Kingaku27A",
                                  "Fhyo2_2Kingaku27B",
                                  "Fhyo2_2Kingaku27C",
                                  "Fhyo2_2Kingaku28A",
                                  "Fhyo2_2Kingaku28B",
                                  "Fhyo2_2Kingaku28C"}
            ' The callers in this form pass only the four names handled above.
            Case Else

        End Select

        For Each colName In wCheckItemList

            ' NDec from the imported NullReplace module is applied before the comparison. Any
            ' nonzero value, negative ones included, counts as data, so Fhyo5_2Kingaku3B = -200
            ' makes the result False.
            If NDec(dRow.Item(colName)) <> 0 Then
                blnResult = False
                ' One nonzero value settles the result, so the scan stops here.
                Exit For
            End If

        Next

        Return blnResult

    End Function

    ''' <summary>
    ''' 課税売上（国保独自版）の項目が0000000のチェック方法
    ''' </summary>
    ''' <param name="CyohyoName">帳表テーブル名</param>
    ''' <returns>true:０データのみ false:データあり</returns>
    Private Function IsCheckDecimalAllZero(ByVal CyohyoName As String) As Boolean
        ' Stays True unless a Decimal value is nonzero, so a name outside the five cases, which
        ' leaves dRow Nothing, also returns True.
        Dim blnResult As Boolean = True
        Dim dRow As DataRow = Nothing
        Dim i As Integer

        ' 課税売上（国保独自版）がすべて0の場合TrueをReturn

        Select Case CyohyoName
            Case "KazeiJigyo"
                ' 課税売上（国保独自版）（事業所得者用）
                dRow = m_ResultData.ShzVR060KazeiJigyo.T_ShzVR060KazeiJigyo(0)
            Case "KazeiNogyo"
                ' 課税売上（国保独自版）（農業）
                dRow = m_ResultData.ShzVR060KazeiNogyo.T_ShzVR060KazeiNogyo(0)
            Case "KazeiFudosan"
                ' 課税売上（国保独自版）（不動産所得者用）
                dRow = m_ResultData.ShzVR060KazeiFudosan.T_ShzVR060KazeiFudosan(0)
            Case "KazeiUriage"
                ' 課税売上（国保独自版）（売上）
                dRow = m_ResultData.ShzVR060KazeiUriage.T_ShzVR060KazeiUriage(0)
            Case "KazeiShiire"
                ' 課税売上（国保独自版）（仕入）
                dRow = m_ResultData.ShzVR060KazeiShiire.T_ShzVR060KazeiShiire(0)
            Case Else
        End Select
        If Not dRow Is Nothing Then
            ' A row whose item array has no columns counts as all zero.
            If dRow.ItemArray.Count = 0 Then
                ' データがない場合Trueをreturn
                Return True
            End If
            ' データが入っている場合、型がDecimal型のすべての値と0を評価する
            For i = 0 To dRow.ItemArray.Count - 1
                ' The test uses each value's runtime type, so DBNull values and non-Decimal
                ' columns such as integers or strings are skipped. For example, a row with a
                ' nonzero integer column and every Decimal column at 0 still returns True.
                If TypeName(dRow.ItemArray(i)) = "Decimal" Then
                    ' NDec is applied before comparing, and the first nonzero Decimal ends the
                    ' scan with False.
                    If NDec(dRow.ItemArray(i)) <> 0 Then
                        blnResult = False
                        Exit For
                    End If
                End If
            Next
        End If

        Return blnResult
    End Function

    ''' <summary>
    ''' 売上高他メッセージ表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Function ShowKazeiUriageDakaMessage() As DialogResult
        ' 画面起動時に、課税売上（国保独自版）（売上）売上高他の入力をチェックする。
        ' ① 売上高他が5千万円を超える場合、
        If m_KazeiKbn.Equals("1") AndAlso 50000000 < m_ResultData.ShzVR051ShinkokushoKani.T_ShzVR051ShinkokushoKani(0).KaniKingaku16 Then
            ' 確認メッセージを表示する。
            Return ShzUICommon.ShowConfirmMessage(Me, "Shz_Con_K_Uriage_Chk2", "", "")
        End If

        ' ② ①以外の場合。何もしない。

    End Function

#End Region ' End 空白データチェック

#Region " 排他処理機能 "

    ''' <summary>
    ''' 排他情報構造体
    ''' </summary>
    Private exParam As Framework.Data.ExclusionResultData.ExclusionParameters
    ''' <summary>
    ''' Set only by RegistExclusion. Load reads it to abort, and Closing reads it to return early,
    ''' after which its Finally block still runs.
    ''' </summary>
    Private IsExclusionError As Boolean = False

    ''' <summary>
    ''' 排他登録処理を行います
    ''' </summary>
    Private Sub RegistExclusion()

        '排他情報を設定
        Me.exParam.ExclusionGuid = System.Guid.NewGuid.ToString
        ' These user-context values, the new GUID and the fixed function ID below make up the lock
        ' parameters, and ReleaseExclusion reuses the same structure unchanged.
        Me.exParam.JimushoID = Me.UserContext.JimushoID
        Me.exParam.UserID = Me.UserContext.User.UserID
        Me.exParam.NaibuID = Me.UserContext.Komonsaki.NaibuID
        Me.exParam.FromNendo = Me.UserContext.Komonsaki.FromBasicJigyoNendo
        Me.exParam.ToNendo = Me.UserContext.Komonsaki.ToBasicJigyoNendo
        Me.exParam.SystemFromNendo = Me.UserContext.Komonsaki.FromJigyoNendo
        Me.exParam.SystemToNendo = Me.UserContext.Komonsaki.ToJigyoNendo
        Me.exParam.SubSystemID = Me.UserContext.SubSystemID
        Me.exParam.DetailesFuncID = "ShzF"
        '排他情報の登録
        Dim exclusionAccess As New Framework.UI.ExclusionController
        Dim exResult As Framework.Data.ExclusionResultData
        ' The lock is registered at System level, and CheckResult on the returned data decides
        ' success.
        exResult = exclusionAccess.ExclusionRegister(Me.UserContext, Me.exParam, Framework.Data.ExclusionResultData.ExclusionLevel.System, False)
        ' On failure this method only shows the message and sets the flag. It does not close the
        ' form, which is left to the check in load.
        If exResult.CheckResult = False Then
            '排他登録失敗の場合、メッセージ出力し、一覧に戻ります
            UIUtil.ShowMessage(Me.UserContext, "Exclusion_Err_Komonsaki", "", "", "", "", "", "")
            Me.IsExclusionError = True
        End If

    End Sub

    ''' <summary>
    ''' 排他解除処理を行います
    ''' </summary>
    Private Sub ReleaseExclusion()

        Dim exclusionAccess As New Framework.UI.ExclusionController
        Dim exResult As Framework.Data.ExclusionResultData

        '排他情報の検索
        exResult = exclusionAccess.ExclusionCheck(Me.UserContext, Me.exParam, Framework.Data.ExclusionResultData.ExclusionLevel.No, False)
        ' The lookup reuses exParam at level No, and ExclusionRelease is called only when
        ' CheckResult comes back False; a True result leaves the registration untouched.
        If exResult.CheckResult = False Then
            '排他登録がある場合、解除
            exclusionAccess.ExclusionRelease(Me.UserContext, Me.exParam, True)
        End If

    End Sub

#End Region 'End 排他処理

End Class
