' Runs the tree-based input screen for the corporate consumption tax return under standard
' taxation. On load it takes an exclusive lock, fetches the shared dataset m_CommonDS, runs the
' full auto-calculation and builds a tree of checkbox nodes, one per sheet; three calculation
' tables appear only when their flags in the first T_ShzBase row are set. F9 closes the current
' page, checks the shared data, recalculates and sends the forms to an Excel preview, using the
' same flags. Closing runs the same checks and recalculation, saves m_CommonDS and releases the
' lock only if the close goes ahead. m_IsLoadError tells closing to skip checks and saving after a
' failed load.
Option Explicit On

Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI

'''-------------------------------------------------------------------------------
'''<summary>
'''消費税情報入力本則課税(法人)画面クラス(Tree対応)
'''</summary>
'''-------------------------------------------------------------------------------
Public Class frmShz10PerHonsokuInputHojin
    Inherits frmShzTreeInputBase

#Region "フィールド"
    ''' <summary>ロード時にエラーが発生したかどうかを示すフラグ</summary>
    Private m_IsLoadError As Boolean = False
#End Region

    '''--------------------------------------------------
    '''<summary>
    '''    コンストラクタ
    '''</summary>
    '''--------------------------------------------------
    Public Sub New()
        ' この呼び出しはデザイナで必要です。
        InitializeComponent()

    End Sub

    '''--------------------------------------------------
    '''<summary>
    '''消費税情報入力本則課税(法人)画面ロード
    '''</summary>
    '''--------------------------------------------------
    Private Sub frmShz10PerHonsokuInputHojin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' Any failure below sets m_IsLoadError and closes the form, so FormClosing then goes
        ' straight to Finally without checking or saving.
        Try
            Dim shinkokushoIppan As Shz10PerShinkokushoIppanData.T_Shz10PerShinkokushoIppanRow
            ' Collects the keys of the nodes to tick after CreateInstance; each entry must equal
            ' the key passed to NodeAdd or CheckTreeNode cannot match it.
            Dim CkDefaultArray = New List(Of String)

            'ロック処理
            RegistExclusion()
            ' When the lock cannot be taken, the form closes before m_CommonDS is loaded.
            ' FormClosing then exits early, and its Finally skips ReleaseExclusion because the
            ' same flag is set.
            If IsRegistExclusionError Then
                '排他エラーの時は何もしない
                Me.CloseMe()
                ' Without this exit, the later steps would use a dataset that was never fetched.
                Exit Sub
            End If

            ' 共通ＤＳの取得
            m_CommonDS = (New Shz10PerHonsokuInputHojinBusinessLogicGW).GetData(Me.UserContext)

            ' 一般申告書、本則申告書、（年間売上、売上比率、納付税額、付表用、総括表用）の自動計算を行う。
            m_CommonDS.SetDataFromDS((New ShzHonsokuInputBusinessLogicGW).CalcIppanAll(Me.UserContext, m_CommonDS.GetAllDataSet()))

            '軽減税率5-1区分の場合
            If m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn Then
                '課税資産の譲渡等の対価の額の計算表(軽減売上割合を使用する課税期間用)
                Me.NodeAdd("frmShz10PerT05x01x", "課税資産の譲渡等の対価の額の計算表(軽減売上割合を使用する課税期間用)", "frmShz10PerT05x01x", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.CheckBox, CheckState.Checked, Nothing, False)
                ' The key is added only together with its node, so a conditional sheet is ticked
                ' only when it exists in the tree.
                CkDefaultArray.Add("frmShz10PerT05x01x")
            End If
            '軽減税率5-2区分の場合
            If m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_2Kbn Then
                '課税資産の譲渡等の対価の額の計算表(小売等軽減仕入割合を使用する課税期間用)
                Me.NodeAdd("frmShz10PerT05x02x", "課税資産の譲渡等の対価の額の計算表(小売等軽減仕入割合を使用する課税期間用)", "frmShz10PerT05x02x", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.CheckBox, CheckState.Checked, Nothing, False)
                ' Same pattern as the 5-1 table, driven by KeigenTokurei5_2Kbn.
                CkDefaultArray.Add("frmShz10PerT05x02x")
            End If
            '軽減税率5-3区分の場合
            If m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_3Kbn Then
                '課税仕入れ等の税額の計算表(小売等軽減売上割合を使用する課税期間用)
                Me.NodeAdd("frmShz10PerT05x03x", "課税仕入れ等の税額の計算表(小売等軽減売上割合を使用する課税期間用)", "frmShz10PerT05x03x", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.CheckBox, CheckState.Checked, Nothing, False)
                ' Same pattern again, driven by KeigenTokurei5_3Kbn; the three flags are
                ' independent, so any combination of the three tables can appear.
                CkDefaultArray.Add("frmShz10PerT05x03x")
            End If

            ' These sheets are added unconditionally, each using one string as node key, form name
            ' and default-check key.
            Me.NodeAdd("frmShz10PerFuhyo22", "付表２－２", "frmShz10PerFuhyo22", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.CheckBox, CheckState.Checked, Nothing, False)
            Me.NodeAdd("frmShz10PerFuhyo21", "付表２－１", "frmShz10PerFuhyo21", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.CheckBox, CheckState.Checked, Nothing, False)
            Me.NodeAdd("frmShz10PerFuhyo12", "付表１－２", "frmShz10PerFuhyo12", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.CheckBox, CheckState.Checked, Nothing, False)
            Me.NodeAdd("frmShz10PerFuhyo11", "付表１－１", "frmShz10PerFuhyo11", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.CheckBox, CheckState.Checked, Nothing, False)
            Me.NodeAdd("frmShz10PerShinkokushoIppan", "消費税申告書（一般用）", "frmShz10PerShinkokushoIppan", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.CheckBox, CheckState.Checked, Nothing, False)
            Me.NodeAdd("frmShz10PerKazeihyojun", "課税標準額等の内訳書", "frmShz10PerKazeihyojun", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.CheckBox, CheckState.Checked, Nothing, False)
            '消費税還付申告に関する明細書
            Me.NodeAdd("Kanpu", "消費税の還付申告に関する明細書", String.Empty, Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.Default, CheckState.Indeterminate, Nothing, False)
            Me.NodeAdd("frmShzKanpuMeisai", "表面", "frmShzKanpuMeisai", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.CheckBox, CheckState.Checked, "Kanpu", True)
            Me.NodeAdd("frmShzKanpuMeisaiHojin", "裏面", "frmShzKanpuMeisaiHojin", Nothing, Nothing, Infragistics.Win.UltraWinTree.NodeStyle.CheckBox, CheckState.Checked, "Kanpu", True)

            'デフォルトチェックをセットした配列にも加える
            CkDefaultArray.Add("frmShz10PerFuhyo22")
            CkDefaultArray.Add("frmShz10PerFuhyo21")
            CkDefaultArray.Add("frmShz10PerFuhyo12")
            CkDefaultArray.Add("frmShz10PerFuhyo11")
            CkDefaultArray.Add("frmShz10PerShinkokushoIppan")
            CkDefaultArray.Add("frmShz10PerKazeihyojun")
            CkDefaultArray.Add("frmShzKanpuMeisai")
            CkDefaultArray.Add("frmShzKanpuMeisaiHojin")

            ' Runs only after every node has been added, and before ExpandAll and the default
            ' ticks are applied.
            Me.CreateInstance()
            treBase.ExpandAll()

            'デフォルトチェック
            ShzUICommon.CheckTreeNode(treBase, CkDefaultArray)

            ' With no row stored yet, a new row is added to the table so the base-period sales
            ' value below has somewhere to go; otherwise the first row is used.
            If m_CommonDS.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan.Count = 0 Then
                shinkokushoIppan = m_CommonDS.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan.NewT_Shz10PerShinkokushoIppanRow()
                m_CommonDS.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan.Rows.Add(shinkokushoIppan)
            Else
                shinkokushoIppan = m_CommonDS.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0)
            End If

            ' Filled only when null, so a value already saved or entered is not overwritten each
            ' time the screen opens.
            If shinkokushoIppan.IsKijunkikanKazeiuriageNull() Then
                '基準期間の課税売上高(千円単位)の初期表示
                Dim value = GetKazeiUriage()
                ' GetKazeiUriage returns yen and the field holds thousands of yen. For example,
                ' 12,345,678 divided by 1000 gives 12345.678, which Math.ToHalfAjust then rounds
                ' to 0 decimal places. A DBNull result is stored unchanged.
                shinkokushoIppan.NKijunkikanKazeiuriage = If(value Is DBNull.Value, value, Math.ToHalfAjust(CType(value, Decimal) / 1000, 0))
            End If

        Catch ex As Exception
            ' Lets FormClosing skip validation, recalculation and saving for a screen that never
            ' loaded fully.
            m_IsLoadError = True
            UIUtil.ShowErrorMessage("画面をロードする時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            '画面を閉じる
            Me.CloseMe()
        End Try

    End Sub

    ''－－－－－－－－－－－－－－－－－－－－
    ' ファンクションキーイベント
    ''－－－－－－－－－－－－－－－－－－－－
    '''--------------------------------------------------
    '''<summary>
    '''消費税情報入力本則課税(法人)画面F9キープレビュー
    '''</summary>
    '''--------------------------------------------------
    Private Sub frmShz10PerHonsokuInputHojin_F9KeyDown() Handles MyBase.F9KeyDown

        ' Errors are only reported; the form stays open and nothing is saved here.
        Try
            'データを作成
            Dim dsAll As New Data.DataSet
            Dim holderData As ShzReportDataHolderData 'さしこみデータ

            'データをセットして帳票編集情報を返却する
            'カレント画面に更新対象を表示する

            'Treeの場合
            If TypeOf Me.CurrentPage Is frmShzTreePageBase Then
                ' A True result means the current page refused to close, for example because its
                ' input failed a check, so the preview is abandoned.
                If DirectCast(Me.CurrentPage, frmShzTreePageBase).PageClose() Then
                    Exit Sub
                End If
            End If

            '共用部のデータチェック
            If Me.Is10PerHonsokuCloseCheck(True) Then Exit Sub

            ' Recalculates before building the report so the preview reflects the latest edits.
            ' The ShowData call then refreshes the visible sheet with the recalculated values.
            ExecAutoCalcAll()

            ' 表示中のシートを更新
            CType(Me.CurrentPage, frmShzTreePageBase).ShowData()

            'データセット
            dsAll = m_CommonDS.GetAllDataSet
            ' The submission date fields are left blank for the preview.
            holderData = New ShzReportDataHolderData
            holderData.TeishutsuDate = ""
            holderData.TeishutsuEra = ""
            holderData.TeishutsuYear = ""
            holderData.TeishutsuMonth = ""
            holderData.TeishutsuDay = ""
            Dim sPigFlg As String = "0"
            '個人用マイナンバー(0固定)
            holderData.MyNumber = ShzUICommon.GetOutputMyNumber(Me.UserContext, sPigFlg, dsAll.Tables("M_CmmKomonsakiInfo"), ShzUICommon.CheckOutputHojinNumber(dsAll))
            ' Every report below shares this one holder object and the same dsAll snapshot.
            holderData.PrintKbn = False


            ' Reports are added in the printed order of the return; each uses one copy and Excel
            ' output.
            Dim outputInfo As New OutputInfoCollection()

            '消費税申告書（一般用）
            outputInfo.add(Me.UserContext, "Shz10PerShinkokushoIppanOutputEdit", 1, ReportSyurui.Excel, dsAll, holderData)
            '課税標準額等の内訳書
            outputInfo.add(Me.UserContext, "Shz10PerKazeihyojunOutputEdit", 1, ReportSyurui.Excel, dsAll, holderData)
            ' 付表１－１（一般用）
            outputInfo.add(Me.UserContext, "Shz10PerFuhyo11IppanOutputEdit", 1, ReportSyurui.Excel, dsAll, holderData)
            ' 付表１－２（一般用）
            outputInfo.add(Me.UserContext, "Shz10PerFuhyo12IppanOutputEdit", 1, ReportSyurui.Excel, dsAll, holderData)
            '付表２－１
            outputInfo.add(Me.UserContext, "Shz10PerFuhyo21IppanOutputEdit", 1, ReportSyurui.Excel, dsAll, holderData)
            '付表２－２
            outputInfo.add(Me.UserContext, "Shz10PerFuhyo22IppanOutputEdit", 1, ReportSyurui.Excel, dsAll, holderData)
            '課税資産の譲渡等の対価の額の計算表(軽減売上割合を使用する課税期間用)
            If m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_1Kbn Then
                ' The same three flags used when building the tree decide whether each calculation
                ' table is previewed, so the preview matches the sheets shown.
                outputInfo.add(Me.UserContext, "Shz10PerT05x01xOutputEdit", 1, ReportSyurui.Excel, dsAll, holderData)
            End If
            '課税資産の譲渡等の対価の額の計算表(小売等軽減仕入割合を使用する課税期間用)
            If m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_2Kbn Then
                outputInfo.add(Me.UserContext, "Shz10PerT05x02xOutputEdit", 1, ReportSyurui.Excel, dsAll, holderData)
            End If
            '課税仕入れ等の税額の計算表(小売等軽減売上割合を使用する課税期間用)
            If m_CommonDS.ShzBaseData.T_ShzBase(0).KeigenTokurei5_3Kbn Then
                outputInfo.add(Me.UserContext, "Shz10PerT05x03xOutputEdit", 1, ReportSyurui.Excel, dsAll, holderData)
            End If
            ' 消費税の還付申告に関する明細書(表面)
            outputInfo.add(Me.UserContext, "ShzKanpuMeisaiOmoteOutputEdit", 1, ReportSyurui.Excel, dsAll, holderData)
            ' 消費税の還付申告に関する明細書(裏面)
            outputInfo.add(Me.UserContext, "ShzKanpuMeisaiUraOutputEdit", 1, ReportSyurui.Excel, dsAll, holderData)

            ' The controller is created with this form as owner and runs in Preview mode with
            ' Excel printing.
            Dim controller = New ReportController(Me)
            controller.ReportStart(Me.UserContext, OutputSyurui.Preview, PrintSyurui.Excel, False, outputInfo, False, False)

        Catch ex As Exception
            ' Catches failures from page closing, the checks, recalculation and report building
            ' alike.
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    '''--------------------------------------------------
    '''<summary>
    '''消費税情報入力本則課税(法人)画面クローズ
    '''</summary>
    '''--------------------------------------------------
    Private Sub frmShz10PerHonsokuInputHojin_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        ' Any exit taken inside this Try still runs Finally, which decides whether the lock is
        ' released.
        Try
            '排他制御用ファンクションでエラー時は処理を抜ける
            If Me.IsRegistExclusionError Then Exit Sub
            'ロード時にエラーが発生していた場合は処理を抜ける
            If m_IsLoadError Then Exit Sub

            'ページのクローズをチェック
            'Treeの場合
            If TypeOf Me.CurrentPage Is frmShzTreePageBase Then
                ' Setting Cancel keeps the form open on the page that refused to close.
                If DirectCast(Me.CurrentPage, frmShzTreePageBase).PageClose() Then
                    e.Cancel = True
                    Exit Sub
                End If
            End If

            '共用部のデータチェック
            If Me.Is10PerHonsokuCloseCheck(False) Then
                ' Passing False is the closing variant of the shared-data check used by F9 with
                ' True; a failure keeps the form open.
                e.Cancel = True
                Exit Sub
            End If

            ' Recalculates before saving so the stored totals agree with the last edits.
            ExecAutoCalcAll()

            'データを更新する
            Dim bLogic As New Shz10PerHonsokuInputHojinBusinessLogicGW
            ' Writes the whole shared dataset back through the gateway; a failure here lands in
            ' Catch and cancels the close.
            bLogic.SetData(Me.UserContext, m_CommonDS)

        Catch ex As Exception
            ' An exception cancels the close, so the form stays open and Finally keeps the lock.
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            e.Cancel = True
        Finally
            ' The lock is released only when it was taken and the close is going ahead, including
            ' after a failed load. Any cancelled close leaves the form open and still holding its
            ' lock.
            If Not IsRegistExclusionError AndAlso e.Cancel = False Then
                '排他解除
                ReleaseExclusion()
            End If
        End Try

    End Sub

End Class
