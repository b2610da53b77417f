' Windows form that lists the client's consumption-tax report groups, checks taxable sales when
' first shown and, on F9, recalculates the return and hands every report to the print engine. Load
' fetches one dataset through ShzTeiOutBusinessLogicGW and copies the tax category, the Boolean
' HojinKojinKbn flag, IppanKingaku8 and KanpuYoshikiKbn into fields. SetGroupList later reads
' those fields to choose the report groups. Load also keeps the dataset until the first Activated
' event, which runs the two sales checks once and then drops it. The option-button handlers
' refresh the report groups only after Load has set m_IsLoad, so the fields are filled before
' SetGroupList reads them.
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports Jalnorex.Ixvorio.Shz.Data2005

Public Class frmShzTeiOut

#Region "定数宣言"

    ''' <summary>
    ''' Report class names: F9 adds all thirteen to the print request, and Load compares column 0 of
    ''' each report-list row with the Ippan and Kani return names to decide which rows keep their
    ''' submission flag.
    ''' </summary>
    Private Const NameShzKazeiTorihikiJOutputEdit As String = "ShzKazeiTorihikiJOutputEdit"
    Private Const NameShzKazeiTorihikiNOutputEdit As String = "ShzKazeiTorihikiNOutputEdit"
    Private Const NameShzKazeiTorihikiFOutputEdit As String = "ShzKazeiTorihikiFOutputEdit"
    Private Const NameShzKazeiUriageOutputEdit As String = "ShzKazeiUriageOutputEdit"
    Private Const NameShzKazeiShireOutputEdit As String = "ShzKazeiShireOutputEdit"
    Private Const NameShzFuhyo2OutputEdit As String = "ShzFuhyo2OutputEdit"
    Private Const NameShzFuhyo5OutputEdit As String = "ShzFuhyo5OutputEdit"
    Private Const NameShzShinkokushoIppanOutputEdit As String = "ShzShinkokushoIppanOutputEdit"
    Private Const NameShzShinkokushoKaniOutputEdit As String = "ShzShinkokushoKaniOutputEdit"
    Private Const NameShzShireKojoMeisaiOutputEdit As String = "ShzShireKojoMeisaiOutputEdit"
    Private Const NameShzShireKojoMeisaiHojinOutputEdit As String = "ShzShireKojoMeisaiHojinOutputEdit"
    Private Const NameShzKanpuMeisaiOmoteOutputEdit As String = "ShzKanpuMeisaiOmoteOutputEdit"
    Private Const NameShzKanpuMeisaiUraOutputEdit As String = "ShzKanpuMeisaiUraOutputEdit"

    Private Const HojinKojinKbnHojin As Integer = 0                         '法人区分：法人
    Private Const HojinKojinKbnKojin As Integer = 1                         '法人区分：個人

#End Region

#Region "変数"

    ''' <summary>
    ''' "1" selects the Kani path in SetGroupList, CheckKazeiUriageDaka and F9, while "0" or "2"
    ''' selects the Ippan path; any other value makes SetGroupList choose no group and F9 run
    ''' CalcIppanAll.
    ''' </summary>
    Private m_kazeiKbn As String = String.Empty
    Private m_HojinKojinKbn As Boolean = False
    ''' <summary>
    ''' Set on the first pass through Activated, so the sales checks run only once even though the
    ''' form can be activated many times.
    ''' </summary>
    Private m_IsActivated As Boolean = False
    ''' <summary>
    ''' Holds Load's dataset only until the first Activated pass, which sets it back to Nothing; if
    ''' Load fails before storing it, Activated skips the checks.
    ''' </summary>
    Private m_ShzDataDS As DataSet = Nothing
    ''' <summary>
    ''' Stays False until Load has filled the tax fields, so option-button events raised earlier do
    ''' not rebuild the group list from empty values.
    ''' </summary>
    Private m_IsLoad As Boolean = False
    ''' <summary>
    ''' IppanKingaku8 from the first Ippan return row, left at 0 when there is none; a value above 0
    ''' adds the ShzFh2 companion groups (ShzKanpu*, ShzShi or ShzShiH) in SetGroupList.
    ''' </summary>
    Private m_Kingaku8 As Decimal = 0
    ''' <summary>
    ''' When this is "1", SetGroupList lists ShzKanpuOmote and ShzKanpuUra instead of ShzShi or
    ''' ShzShiH.
    ''' </summary>
    Private m_KanpuYoshikiKbn As String = String.Empty

#End Region

#Region "コンストラクタ"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

#End Region

#Region "フォームロード"

    Private Sub frmShzTeiOut_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            Dim component As New ShzTeiOutBusinessLogicGW
            ' The dataset is fetched once here and merged into several typed datasets below, so
            ' each one reads only its own tables.
            Dim ds As DataSet = component.GetData(MyBase.UserContext).ShzTeiOutData

            Dim komonsakiInfoData As New ShzKomonsakiInfoData
            komonsakiInfoData.Merge(ds)
            ' Row 0 is read without a count check, so an empty client table throws here, and the
            ' Catch shows the error and closes the form.
            Dim komonsakiInfoRec As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = komonsakiInfoData.M_CmmKomonsakiInfo(0)
            ' A null tax category stops the load through the same Catch, because every later
            ' branch depends on it.
            If komonsakiInfoRec.IsKazeiKbnNull Then
                Throw New Pap05InvalidOperationException("顧問先課税区分が取得出来ません。")
            End If
            m_kazeiKbn = komonsakiInfoRec.KazeiKbn
            m_HojinKojinKbn = komonsakiInfoRec.HojinKojinKbn

            Dim shzDaka As New ShzShinkokushoIppanData
            shzDaka.Merge(ds)
            If shzDaka.T_ShzShinkokushoIppan.Count > 0 Then
                Dim shzDakaRec As ShzShinkokushoIppanData.T_ShzShinkokushoIppanRow = shzDaka.T_ShzShinkokushoIppan(0)
                Me.m_Kingaku8 = shzDakaRec.IppanKingaku8
            End If

            Dim shzMasterData As New ShzBaseData
            shzMasterData.Merge(ds)
            If shzMasterData.T_ShzBase.Count > 0 Then
                Dim shzMasterRec As ShzBaseData.T_ShzBaseRow = shzMasterData.T_ShzBase(0)
                Me.m_KanpuYoshikiKbn = shzMasterRec.KanpuYoshikiKbn
            End If

            ' Kept for the checks in Activated, which show dialogs and so are left until the form
            ' is visible.
            Me.m_ShzDataDS = ds

            ' Set before SetKomokuPrintVisible so that any later option change also refreshes the
            ' group list.
            Me.m_IsLoad = True

            ' Must follow the field assignments above, because SetGroupList branches on all four
            ' of them.
            Me.SetKomokuPrintVisible()

            ' When the flag is True only the Teishutsu button is shown. Otherwise that button
            ' becomes OCR, Etc1 becomes the submission button, and per-row print settings are
            ' built from the report list.
            If Me.m_HojinKojinKbn Then
                MyBase.TeishutsuCaption = "提出用"
                MyBase.TeishutsuVisible = True
            Else
                MyBase.TeishutsuCaption = "ＯＣＲ"
                MyBase.TeishutsuVisible = True
                MyBase.Etc1Caption = "提出用"
                MyBase.Etc1Visible = True

                Dim sheetView As DataView
                ' With no DataSource an empty view is used, so Count is 0, ReDim makes an empty
                ' array, the loop is skipped and GetReportList gets no settings.
                If MyBase.ReportListSheet.DataSource Is Nothing Then
                    sheetView = New DataView
                Else
                    sheetView = CType(MyBase.ReportListSheet.DataSource, DataView)
                End If

                Dim printInfos() As Framework.Report.Engine.PrintShijiManualSettingInfo
                ReDim printInfos(sheetView.Count - 1)

                Dim shurui As String
                Dim teishutsuUse As Boolean

                ' Columns read from each row: 0 front class, 1 back class, 3 group code, 4 form
                ' name, 5 submission flag, 6 jump flag, 7 jump position, 8 Etc2, 9 and 10 copy
                ' flags; column 2 is not read.
                For i As Integer = 0 To sheetView.Count - 1

                    With sheetView.Item(i)

                        '帳票種類
                        shurui = NullReplace.NStr(.Item(0))
                        '提出要不要
                        teishutsuUse = NullReplace.NBool(.Item(5))

                        ' Built one for one with the view rows, so printInfos(i) always matches
                        ' row i.
                        printInfos(i) = New Framework.Report.Engine.PrintShijiManualSettingInfo

                        'ＯＣＲ出力設定
                        printInfos(i).ClassNameOmote = shurui             '帳票種類（表）
                        printInfos(i).ClassNameUra = NullReplace.NStr(.Item(1))       '帳票種類（裏）
                        printInfos(i).GroupCode = NullReplace.NStr(.Item(3))          'グループコード
                        printInfos(i).FormName = NullReplace.NStr(.Item(4))           'フォーム名

                        ''法人向け申告書一覧（Ｈ１６）記載要領（４）による。
                        If shurui <> NameShzShinkokushoIppanOutputEdit And _
                           shurui <> NameShzShinkokushoKaniOutputEdit Then
                            ' Column 5 is cleared in the view, but teishutsuUse still holds the
                            ' value read earlier; for example, a ShzFuhyo2OutputEdit row with True
                            ' gets TeishutsuUse False yet Etc1Use True.
                            .Item(5) = DBNull.Value
                            printInfos(i).TeishutsuUse = False
                        Else
                            printInfos(i).TeishutsuUse = teishutsuUse
                        End If

                        printInfos(i).JumenUse = NullReplace.NBool(.Item(6))                      'フォーム行　中ジャンプ対象

                        If teishutsuUse Then
                            '帳票ではＯＣＲ出力を行うため中ジャンプ対象先頭に固定
                            If .Item(7) Is DBNull.Value Then
                                ' A blank position is set to 1, and an existing value is left as
                                ' it is.
                                .Item(7) = 1
                            End If
                            printInfos(i).Etc1Use = True

                        Else
                            printInfos(i).Etc1Use = False
                        End If

                        printInfos(i).Etc2Use = NullReplace.NBool(.Item(8))                  'シートに紐付けされた(Etc2)中ジャンプ対象.

                        printInfos(i).HikaeUse = NullReplace.NBool(.Item(9))               '控 要不要
                        printInfos(i).JimushoHikaeUse = NullReplace.NBool(.Item(10))               '控（事務所控）要不要
                        ' Every row is marked as not an ActiveReports form.
                        printInfos(i).IsActiveReports = False

                    End With

                Next

                ''帳票一覧へのセット
                GetReportList(printInfos, False)

            End If

            ' The current date is converted to a Japanese era and year to prefill the submission
            ' date, which F9 reads back through GetOutputTeishutsuDate.
            Dim today As Date = Date.Now
            Dim nowJapaneseEra As JapaneseEra = (New DateUtil).ToJapaneseEra(today)
            Me.txtTeishutsuDate.cmbEra.Text = nowJapaneseEra.Era
            Me.txtTeishutsuDate.cmbYear.Text = nowJapaneseEra.Year.ToString()


            Dim guideComponent As New FwkFixGuideLogicGW
            ' The guide text is looked up by this form's FormID.
            Me.lblKoteiGuide.Text = guideComponent.GetGuideData(Me.UserContext, Me.FormID).GetGuideinfo(Me.FormID)

        Catch ex As Exception

            Call Framework.UI.UIUtil.ShowErrorMessage("画面をロードする時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

            ' Any load failure closes the form after the message, so a half-loaded form is never
            ' left open.
            Me.Close()

        End Try

    End Sub

#End Region

#Region "アクティブ処理"

    ''' <summary>
    ''' フォームアクティブ処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmShzTeiOut_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated

        ' Runs only on the first activation, and only when Load stored its dataset.
        If Me.m_IsActivated = False AndAlso Not IsNothing(Me.m_ShzDataDS) Then

            Me.m_IsActivated = True

            ' The threshold check runs first, and the 5-oku/95% check runs only when it did not
            ' return No; None, which is returned when no prompt appears, lets the form stay open.
            If Me.CheckKazeiUriageDaka(Me.m_ShzDataDS) = Windows.Forms.DialogResult.No Then
                Me.Close()

            ElseIf Me.CheckKazeiUriage(Me.m_ShzDataDS) = Windows.Forms.DialogResult.No Then
                Me.Close()
            End If
            ' Cleared so the data is not held after the checks.
            Me.m_ShzDataDS = Nothing
        End If

    End Sub

#End Region

#Region "チェックイベント"

    Private Sub optPrintOut_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optPrintOut.CheckedChanged

        Try

            ' Before Load finishes, the tax fields are still empty, so the refresh is skipped.
            If Me.m_IsLoad Then
                Me.SetKomokuPrintVisible()
            End If

        Catch ex As Exception
            Call Framework.UI.UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    Private Sub optDirectPrint_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optDirectPrint.CheckedChanged

        Try

            ' Same guard as the optPrintOut handler: either button changing re-evaluates the copy
            ' visibility and the group list.
            If Me.m_IsLoad Then
                Me.SetKomokuPrintVisible()
            End If

        Catch ex As Exception
            Call Framework.UI.UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

#End Region

#Region "ファンクションキーイベント"

    Private Sub frmShzTeiOut_F9KeyDown() Handles MyBase.F9KeyDown
        ' Replaced at once by the holder built from the date control.
        Dim shzDataHolder As New ShzReportDataHolderData

        Try
            '実行
            shzDataHolder = ShzUICommon.GetOutputTeishutsuDate(Me.txtTeishutsuDate)
            ' The first item-print option decides PrintKbn.
            shzDataHolder.PrintKbn = Me.optKomokuPrint1.Checked

            Dim component As New ShzTeiOutBusinessLogicGW
            ' Data is fetched again instead of reusing m_ShzDataDS, which Activated has already
            ' released.
            Dim ds As DataSet = component.GetData(MyBase.UserContext).ShzTeiOutData

            Dim resultDs As DataSet

            ' A tax category of "1" is recalculated with CalcKaniAll; every other value goes to
            ' CalcIppanAll.
            If "1".Equals(Me.m_kazeiKbn) Then

                Dim kaniInputComponent As New ShzKaniInputBusinessLogicGW
                resultDs = kaniInputComponent.CalcKaniAll(MyBase.UserContext, ds)

            Else
                Dim honsokuInputComponent As New ShzHonsokuInputBusinessLogicGW
                resultDs = honsokuInputComponent.CalcIppanAll(MyBase.UserContext, ds)
            End If

            Dim printInfo As New PrintShijiDataInfo

            With printInfo

                ' All thirteen reports get the same calculated dataset and holder, whatever groups
                ' SetGroupList chose.
                .Add(NameShzKazeiTorihikiJOutputEdit, resultDs, shzDataHolder)
                .Add(NameShzKazeiTorihikiNOutputEdit, resultDs, shzDataHolder)
                .Add(NameShzKazeiTorihikiFOutputEdit, resultDs, shzDataHolder)
                .Add(NameShzKazeiUriageOutputEdit, resultDs, shzDataHolder)
                .Add(NameShzKazeiShireOutputEdit, resultDs, shzDataHolder)
                .Add(NameShzFuhyo2OutputEdit, resultDs, shzDataHolder)
                .Add(NameShzFuhyo5OutputEdit, resultDs, shzDataHolder)
                .Add(NameShzShinkokushoIppanOutputEdit, resultDs, shzDataHolder)
                .Add(NameShzShinkokushoKaniOutputEdit, resultDs, shzDataHolder)
                .Add(NameShzShireKojoMeisaiOutputEdit, resultDs, shzDataHolder)
                .Add(NameShzShireKojoMeisaiHojinOutputEdit, resultDs, shzDataHolder)
                .Add(NameShzKanpuMeisaiOmoteOutputEdit, resultDs, shzDataHolder)
                .Add(NameShzKanpuMeisaiUraOutputEdit, resultDs, shzDataHolder)

            End With

            ' Hands the print request to the base form's automatic print call.
            ReportStartCallingAuto(printInfo)


        Catch ex As Exception
            Call Framework.UI.UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub frmShzTeiOut_F12KeyDown() Handles MyBase.F12KeyDown
        Try
            ' Closes only this form, while Shift+F12 below closes every form through
            ' FormController.
            Me.Close()
        Catch ex As Exception
            Call Framework.UI.UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub frmShzTeiOut_SF12KeyDown() Handles MyBase.SF12KeyDown
        Try
            '全終了処理
            FormController.Instance.AllClose()

        Catch ex As Exception
            Call Framework.UI.UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try


    End Sub

#End Region

#Region "項目の印刷表示"

    Private Sub SetKomokuPrintVisible()

        Try

            ' Guards against the controls not yet existing.
            If Not IsNothing(Me.optPrintOut) AndAlso Not IsNothing(Me.gpbKomokuPrint) Then

                ' The office-copy option is hidden only when both optPrintOut and optDirectPrint
                ' are checked.
                If Me.optPrintOut.Checked AndAlso Me.optDirectPrint.Checked Then
                    Me.JimushoHikaeVisible = False
                Else
                    Me.JimushoHikaeVisible = True
                End If

                ' The group list depends on the same option buttons, so it is rebuilt on every
                ' visibility change.
                SetGroupList()
            End If

        Catch ex As Exception
            Throw ex

        End Try

    End Sub

#End Region

#Region "セットグループ"

    ''' <summary>
    ''' 選択された帳票によってグループ設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetGroupList()

        Dim masterPrintPattern As String = String.Empty
        ' GeneralData(0) of the base DataHolder gives the master print pattern; with no holder the
        ' pattern stays empty, is not "0", and the Else branch applies.
        Dim dm As GeneralDataHolder = Me.DataHolder
        Try
            If dm IsNot Nothing Then
                masterPrintPattern = Convert.ToString(dm.GeneralData(0))
            End If

            ' With pattern "0", the groups depend on the tax category, the options, m_Kingaku8 and
            ' m_KanpuYoshikiKbn; the HojinKojinKbn flag only picks ShzShiH (False) or ShzShi
            ' (True).
            If masterPrintPattern.Equals("0") Then
                If Me.m_kazeiKbn = "1" Then            '個別課税区分が簡易の場合

                    ' With both options checked only the return group is listed; in every branch,
                    ' companion groups appear only when this is not the case.
                    If Me.optPrintOut.Checked AndAlso Me.optDirectPrint.Checked Then
                        Me.GetReportList("ShzSinK")
                    Else
                        Me.GetReportList("ShzSinK", "ShzFh5")
                    End If

                ElseIf Me.m_kazeiKbn = "0" OrElse Me.m_kazeiKbn = "2" Then '個別課税区分が一般の場合

                    If Me.optPrintOut.Checked AndAlso Me.optDirectPrint.Checked Then
                        Me.GetReportList("ShzSinI")
                    Else
                        ' For example, with category "2", options not both checked and m_Kingaku8
                        ' 0, the list is ShzSinI and ShzFh2 only.
                        If Me.m_Kingaku8 > 0 Then
                            If Me.m_KanpuYoshikiKbn = "1" Then
                                'フォーム選択
                                Me.GetReportList("ShzSinI", "ShzFh2", "ShzKanpuOmote", "ShzKanpuUra")
                            Else
                                If Not Me.m_HojinKojinKbn Then
                                    Me.GetReportList("ShzSinI", "ShzFh2", "ShzShiH")
                                Else
                                    Me.GetReportList("ShzSinI", "ShzFh2", "ShzShi")
                                End If
                            End If
                        Else
                            Me.GetReportList("ShzSinI", "ShzFh2")
                        End If

                    End If

                End If

            Else
                ' For any other pattern a False flag gives the same groups as pattern "0", except
                ' that ShzShiH is always used.
                If Not Me.m_HojinKojinKbn Then

                    If Me.m_kazeiKbn = "1" Then            '個別課税区分が簡易の場合

                        If Me.optPrintOut.Checked AndAlso Me.optDirectPrint.Checked Then
                            Me.GetReportList("ShzSinK")
                        Else
                            Me.GetReportList("ShzSinK", "ShzFh5")
                        End If

                    ElseIf Me.m_kazeiKbn = "0" OrElse Me.m_kazeiKbn = "2" Then '個別課税区分が一般の場合

                        If Me.optPrintOut.Checked AndAlso Me.optDirectPrint.Checked Then
                            Me.GetReportList("ShzSinI")
                        Else

                            If Me.m_Kingaku8 > 0 Then
                                If Me.m_KanpuYoshikiKbn = "1" Then
                                    'フォーム選択
                                    Me.GetReportList("ShzSinI", "ShzFh2", "ShzKanpuOmote", "ShzKanpuUra")
                                Else
                                    Me.GetReportList("ShzSinI", "ShzFh2", "ShzShiH")
                                End If
                            Else
                                Me.GetReportList("ShzSinI", "ShzFh2")
                            End If
                           
                        End If

                    End If

                Else
                    ' A True flag adds ShzKoj to every multi-group list, for example ShzSinI,
                    ' ShzFh2, ShzKoj, ShzShi when m_Kingaku8 is 1200 and m_KanpuYoshikiKbn is "0".
                    If Me.m_HojinKojinKbn Then

                        If Me.m_kazeiKbn = "1" Then            '個別課税区分が簡易の場合

                            If Me.optPrintOut.Checked AndAlso Me.optDirectPrint.Checked Then
                                Me.GetReportList("ShzSinK")
                            Else
                                Me.GetReportList("ShzSinK", "ShzFh5", "ShzKoj")
                            End If

                        ElseIf Me.m_kazeiKbn = "0" OrElse Me.m_kazeiKbn = "2" Then '個別課税区分が一般の場合

                            If Me.optPrintOut.Checked AndAlso Me.optDirectPrint.Checked Then
                                Me.GetReportList("ShzSinI")
                            Else
                                If Me.m_Kingaku8 > 0 Then
                                    If Me.m_KanpuYoshikiKbn = "1" Then
                                        'フォーム選択
                                        Me.GetReportList("ShzSinI", "ShzFh2", "ShzKoj", "ShzKanpuOmote", "ShzKanpuUra")
                                    Else
                                        Me.GetReportList("ShzSinI", "ShzFh2", "ShzKoj", "ShzShi")
                                    End If

                                Else
                                    Me.GetReportList("ShzSinI", "ShzFh2", "ShzKoj")
                                End If
                               
                            End If

                        End If

                    End If
                End If

            End If

        Catch ex As Exception
            Throw ex

        End Try

    End Sub

#End Region

#Region "課税売上高チェック"

    ''' <summary>
    ''' 法人_課税売上高のチェック
    ''' </summary>
    ''' <param name="ds"></param>
    ''' <remarks></remarks>
    Private Function CheckKazeiUriageDaka(ByVal ds As DataSet) As DialogResult

        '一般課税区分（消費税）の場合
        If Me.m_kazeiKbn = "0" OrElse Me.m_kazeiKbn = "2" Then

            ' Ippan path: a base-period taxable sales figure of 10,000,000 or less asks for
            ' confirmation, so exactly 10,000,000 prompts and 10,000,001 does not.
            Dim shinkokushoIppanData As New ShzShinkokushoIppanData
            shinkokushoIppanData.Merge(ds)
            Dim shinkokushoRec As ShzShinkokushoIppanData.T_ShzShinkokushoIppanRow
            If shinkokushoIppanData.T_ShzShinkokushoIppan.Count > 0 Then
                shinkokushoRec = shinkokushoIppanData.T_ShzShinkokushoIppan(0)
            Else
                ' With no return row a new unattached row is read, so the check still runs on its
                ' empty column.
                shinkokushoRec = shinkokushoIppanData.T_ShzShinkokushoIppan.NewT_ShzShinkokushoIppanRow
            End If
            '1000万円チェック
            If ShzNullReplace.NDec(shinkokushoRec.Item("KijunkikanKazeiuriage"), False) <= 10000000 Then

                Return ShzUICommon.ShowConfirmMessage(Me, "Shz_Con_K_Uriage_Chk1", "", "")

            End If

            ' Reached only when no prompt was shown; the function then ends without Return and
            ' yields DialogResult.None.
            shinkokushoIppanData.Dispose()

            '簡易課税区分（消費税）の場合
        ElseIf Me.m_kazeiKbn = "1" Then

            ' Kani path: KaniKingaku16 over 50,000,000 gives the Chk2 prompt, 10,000,000 or less
            ' gives Chk1, and values in between, such as 30,000,000, give no prompt and return
            ' None.
            Dim shinkokushoKaniData As New ShzShinkokushoKaniData
            shinkokushoKaniData.Merge(ds)
            Dim shinkokushoRec As ShzShinkokushoKaniData.T_ShzShinkokushoKaniRow
            If shinkokushoKaniData.T_ShzShinkokushoKani.Count > 0 Then
                shinkokushoRec = shinkokushoKaniData.T_ShzShinkokushoKani(0)
            Else
                shinkokushoRec = shinkokushoKaniData.T_ShzShinkokushoKani.NewT_ShzShinkokushoKaniRow
            End If
            '5000万円チェック
            If ShzNullReplace.NDec(shinkokushoRec.Item("KaniKingaku16"), False) > 50000000 Then

                Return ShzUICommon.ShowConfirmMessage(Me, "Shz_Con_K_Uriage_Chk2", "", "")

                '1000万円チェック
            ElseIf ShzNullReplace.NDec(shinkokushoRec.Item("KaniKingaku16"), False) <= 10000000 Then

                Return ShzUICommon.ShowConfirmMessage(Me, "Shz_Con_K_Uriage_Chk1", "", "")

            End If

            shinkokushoKaniData.Dispose()

        End If

    End Function

    ''' <summary>
    ''' 課税売上高のチェック
    ''' </summary>
    ''' <param name="ds"></param>
    ''' <remarks></remarks>
    Private Function CheckKazeiUriage(ByVal ds As DataSet) As DialogResult

        ' Three typed views are merged from the same dataset; CheckKazeiUriage in ShzUICommon
        ' reads the Fhyo2 and Ippan return data.
        Dim fhyo2IppanData As New ShzFhyo2IppanData
        fhyo2IppanData.Merge(ds)
        Dim shinkokushoIppanData As New ShzShinkokushoIppanData
        shinkokushoIppanData.Merge(ds)

        Dim komonsakiInfoData As New ShzKomonsakiInfoData
        komonsakiInfoData.Merge(ds)

        '簡易課税の場合
        If komonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn = "1" Then
            ' Kani clients skip this check and get None, so Activated keeps the form open.
            Return Windows.Forms.DialogResult.None
        End If
        Dim check As String = ShzUICommon.CheckKazeiUriage(Me.UserContext, shinkokushoIppanData, fhyo2IppanData)
        ' Code "1" shows the 5-oku-over prompt and code "2" the under-95% prompt; any other code
        ' returns None without a dialog.
        If check = "1" Then
            Return ShzUICommon.ShowConfirmMessage(Me, "Shz_Con_5OkuOverOutput", "", "")
        ElseIf check = "2" Then
            Return ShzUICommon.ShowConfirmMessage(Me, "Shz_Con_95PerUnderOutput", "", "")
        Else
            Return Windows.Forms.DialogResult.None
        End If
    End Function

#End Region

End Class
