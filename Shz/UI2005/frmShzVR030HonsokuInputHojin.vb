' Drives the consumption tax input screen for the general method. On load it takes an exclusive
' lock, fetches the screen data set into m_CommonDS, runs the general-method calculation over it,
' builds the page tree and fills the base-period taxable sales field. Every later step reads row 0
' of T_ShzBase in m_CommonDS, so loading must finish before the tree or a preview is built. F9
' validates, recalculates, redraws the current page and previews the forms. Closing validates,
' recalculates and saves, and it releases the lock only when the close actually goes ahead.
Imports System.Windows.Forms
Imports Infragistics.Win.UltraWinTree
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports Jalnorex.Ixvorio.Shz.Data2005

''' <summary>
''' 消費税情報入力(本則課税)画面
''' </summary>
''' <remarks></remarks>
Public Class frmShzVR030HonsokuInputHojin

#Region " Private変数/定数 "

    ''' <summary>
    ''' Set when loading failed, so the close that follows skips validation and saving.
    ''' </summary>
    Private Property IsFormOpenException As Boolean = False
    ''' <summary>
    ''' True only after the lock was taken, and the close handler releases the lock only when this
    ''' is set.
    ''' </summary>
    Private Property HasExclusion As Boolean = False

#End Region

#Region " コンストラクタ・イベント処理 "

    Private Sub MyLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            '排他ロック
            RegistExclusion()
            ' When locking fails nothing is loaded and HasExclusion stays False, so the close
            ' neither saves nor releases a lock it never took.
            If Me.IsRegistExclusionError = True Then
                '排他エラーの場合はロード時の処理を行わない
                Me.CloseMe()
                Exit Sub
            End If
            HasExclusion = True

            '各種情報を取得
            Me.GetDBPageData() '画面情報
            ' SetTreeNode and KijunkikanKazeiuriageTenki both read row 0 of tables in m_CommonDS,
            ' so GetDBPageData must run before them.
            Me.SetTreeNode() 'Tree構築＆選択したノードのパージング
            Me.KijunkikanKazeiuriageTenki()

        Catch ex As Exception
            ' If loading fails after the lock was taken, the lock is still released: the early
            ' Exit Sub in MyFormClosing still runs its Finally block, where e.Cancel is False and
            ' HasExclusion is True.
            Me.IsFormOpenException = True
            UIUtil.ShowErrorMessage("画面をロードする時の処理でエラーが発生しました。", ex)
            Me.CloseMe()
            Exit Sub
        End Try
    End Sub

    Private Sub MyFormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            If Me.IsFormOpenException = True Then
                Exit Sub
            End If
            If Me.IsRegistExclusionError = True Then
                Exit Sub
            End If

            'ページ情報チェック
            If Not Me.IsValidPageData(False) Then
                ' Cancelling keeps the form open so the input can be corrected, and nothing is
                ' saved.
                e.Cancel = True
                Exit Sub
            End If

            '画面情報をデータセットへ設定してDB更新
            SaveDBPageData()



        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", ex)
            e.Cancel = True
        Finally
            ' The lock is kept when close is cancelled by validation, because the form stays open.
            ' If SaveDBPageData throws, the close is cancelled too, so the form stays open and
            ' keeps the lock after the error message.
            If e.Cancel = False AndAlso HasExclusion Then
                Me.ReleaseExclusion()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' ファンクションキー押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MyF9KeyDown() Handles MyBase.F9KeyDown
        Try
            'ページ情報チェック
            If Not Me.IsValidPageData(True) Then Exit Sub
            ' The recalculation runs before the current page is redrawn, so both the page and the
            ' preview show recalculated values. If the current page is not a frmShzTreePageBase,
            ' the cast below throws and the catch shows the error.
            Me.ExecAutoCalcAll()

            '表示更新
            CType(MyBase.CurrentPage, frmShzTreePageBase).ShowData()

            'プレビュー
            PreviewReport()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

#End Region

#Region " privateメソッド "

    ''' <summary>
    ''' TreeNodeを作成する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetTreeNode()

        Dim df As New Dictionary(Of String, String) '付表用
        ' Each optional table is added only when its flag in row 0 of T_ShzBase is set. A
        ' FuhyoYoshikiKbn other than "0" or "1" adds no attached-table pages, only the return and
        ' breakdown pages below.
        If m_CommonDS.ShzBaseData.T_ShzBase.Item(0).KeigenTokurei5_1Kbn = True Then
            df.Add("frmShz10PerT05x01x", "課税資産の譲渡等の対価の額の計算表(軽減売上割合を使用する課税期間用)")
        End If
        If m_CommonDS.ShzBaseData.T_ShzBase.Item(0).KeigenTokurei5_2Kbn = True Then
            df.Add("frmShz10PerT05x02x", "課税資産の譲渡等の対価の額の計算表(小売等軽減仕入割合を使用する課税期間用)")
        End If
        If m_CommonDS.ShzBaseData.T_ShzBase.Item(0).KeigenTokurei5_3Kbn = True Then
            df.Add("frmShz10PerT05x03x", "課税仕入れ等の税額の計算表(小売等軽減売上割合を使用する課税期間用)")
        End If
        If m_CommonDS.ShzBaseData.T_ShzBase.Item(0).FuhyoYoshikiKbn.Equals("0") Then
            df.Add("frmShzVR030Fuhyo23", "付表２－３")
            df.Add("frmShzVR030Fuhyo13", "付表１－３")
        ElseIf m_CommonDS.ShzBaseData.T_ShzBase.Item(0).FuhyoYoshikiKbn.Equals("1") Then
            df.Add("frmShzVR030Fuhyo22", "付表２－２")
            df.Add("frmShzVR030Fuhyo21", "付表２－１")
            df.Add("frmShz10PerFuhyo12", "付表１－２")
            df.Add("frmShz10PerFuhyo11", "付表１－１")
        End If
        df.Add("frmShz10PerShinkokushoIppan", "消費税申告書（一般用）")
        df.Add("frmShz10PerKazeihyojun", "課税標準額等の内訳書")
        ' Every page becomes a checked checkbox node at the root, and its key is also passed as
        ' the page form name. Dictionary.Add throws on a repeated key, so each form can appear
        ' only once.
        For Each frm As String In df.Keys
            MyBase.NodeAdd(frm, df.Item(frm), frm, Nothing, Nothing, NodeStyle.CheckBox, CheckState.Checked, Nothing, False)
        Next

        '還付に関する明細書
        Dim kanpu As New Dictionary(Of String, String)
        kanpu.Add("frmShzKanpuMeisai", "表面")
        kanpu.Add("frmShzKanpuMeisaiHojin", "裏面")
        ' The Kanpu parent has no form name and an indeterminate state, and its two children are
        ' placed under it by passing its key "Kanpu" as their parent.
        MyBase.NodeAdd("Kanpu", "消費税の還付申告に関する明細書", String.Empty, Nothing, Nothing, NodeStyle.Default, CheckState.Indeterminate, Nothing, False)
        For Each frm As String In kanpu.Keys
            MyBase.NodeAdd(frm, kanpu.Item(frm), frm, Nothing, Nothing, NodeStyle.CheckBox, CheckState.Checked, "Kanpu", True)
        Next

        'ページインスタンスの作成
        MyBase.CreateInstance()
        MyBase.treBase.ExpandAll()

        'すべて選択しとく
        Dim list As List(Of String) = df.Keys.ToList
        list.AddRange(kanpu.Keys)
        ' Only form keys are passed to CheckTreeNode, not the "Kanpu" parent. For example, with
        ' FuhyoYoshikiKbn "0" and no special-case flags the list holds six keys: two attached
        ' tables, the return, the breakdown and the two Kanpu pages.
        ShzUICommon.CheckTreeNode(MyBase.treBase, list)
    End Sub

    Private Sub GetDBPageData()
        ' The fetched data set replaces m_CommonDS. The full data set then goes through
        ' CalcIppanAll and the result is copied back, so the pages open on calculated values.
        m_CommonDS = New ShzVR030HonsokuInputHojinBusinessLogicGW().GetData(MyBase.UserContext)

        'データセットへ設定（計算処理実行後）
        m_CommonDS.SetDataFromDS(New ShzHonsokuInputBusinessLogicGW().CalcIppanAll(MyBase.UserContext, m_CommonDS.GetAllDataSet()))
    End Sub

    Private Sub SaveDBPageData()
        ' Recalculating before SetData makes the stored amounts match the current inputs.
        ExecAutoCalcAll()
        'DB更新
        Dim dsEdit As New ShzVR030HonsokuInputHojinBusinessLogicGW()
        dsEdit.SetData(MyBase.UserContext, m_CommonDS)
    End Sub

    ''' <summary>
    ''' 課税売上高の値を規準期間課税売上高欄にセット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub KijunkikanKazeiuriageTenki()
        Dim tShzKijunkaz As Shz10PerShinkokushoIppanData.T_Shz10PerShinkokushoIppanRow = m_CommonDS.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan.Item(0)
        ' Only an empty field is filled, so an entered or saved value is kept. A DBNull sales
        ' amount is stored as DBNull; otherwise it is divided by 1000 and rounded to zero decimal
        ' places, e.g. 12,345,000 becomes 12345.
        If tShzKijunkaz.IsKijunkikanKazeiuriageNull = True Then
            Dim vkazeiUriage As Object = GetKazeiUriage()
            tShzKijunkaz.NKijunkikanKazeiuriage = If(vkazeiUriage Is DBNull.Value, vkazeiUriage, Math.ToHalfAjust(CType(vkazeiUriage, Decimal) / 1000, 0))
        End If
    End Sub

    ''' <summary>
    ''' ページ情報チェック
    ''' </summary>
    ''' <param name="isPreview">プレビュー時判定（プレビュー時以外はチェックしない）</param>
    ''' <returns>正常な場合、True</returns>
    ''' <remarks></remarks>
    Private Function IsValidPageData(ByVal isPreview As Boolean) As Boolean

        '明細部のユーザーコントロールチェック(DataGridの入力規則チェック用）
        If MyBase.Validate() = False Then Return False

        'カレントのタブページチェック
        Dim crntPage As Object = MyBase.CurrentPage
        ' A current page that is not a frmShzTreePageBase skips this check, while one whose
        ' PageClose returns True blocks both the close and the preview.
        If TypeOf crntPage Is frmShzTreePageBase Then
            If CType(crntPage, frmShzTreePageBase).PageClose = True Then
                Return False
            End If
        End If

        '【VR030】本則課税時の前提条件チェック（エラーリスト作成）
        If Me.IsVR030HonsokuCloseCheck(isPreview) = True Then 'エラーがある場合、
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' プレビューを行います。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub PreviewReport()
        Dim allDataSet As System.Data.DataSet = m_CommonDS.GetAllDataSet()

        ' レポート作成に必要なデータをデータクラスに設定
        Dim data As New ShzReportDataHolderData

        '提出・作成年月日
        data.TeishutsuDate = String.Empty
        data.TeishutsuEra = String.Empty
        data.TeishutsuYear = String.Empty
        data.TeishutsuMonth = String.Empty
        data.TeishutsuDay = String.Empty

        '申告者区分により出力するマイナンバーを切り替える
        data.MyNumber = ShzUICommon.GetOutputMyNumber(MyBase.UserContext, "0", allDataSet.Tables("M_CmmKomonsakiInfo"), ShzUICommon.CheckOutputHojinNumber(allDataSet))
        data.PrintKbn = False


        ' レポートに出力する対象様式を設定(消費税関連)
        Dim formList As New List(Of String)
        ' Forms are queued in this order: the return and breakdown first, then the attached tables
        ' chosen by FuhyoYoshikiKbn, then the flagged special-case tables, and the two Kanpu sides
        ' last. The list does not read which tree nodes are checked.
        formList.Add("Shz10PerShinkokushoIppanOutputEdit")
        formList.Add("Shz10PerKazeihyojunOutputEdit")

        If m_CommonDS.ShzBaseData.T_ShzBase.Item(0).FuhyoYoshikiKbn.Equals("0") Then '付表様式区分
            formList.Add("ShzVR030Fuhyo13IppanOutputEdit")
            formList.Add("ShzVR030Fuhyo23IppanOutputEdit")

        ElseIf m_CommonDS.ShzBaseData.T_ShzBase.Item(0).FuhyoYoshikiKbn.Equals("1") Then '付表様式区分
            formList.Add("Shz10PerFuhyo11IppanOutputEdit")
            formList.Add("Shz10PerFuhyo12IppanOutputEdit")
            formList.Add("ShzVR030Fuhyo21IppanOutputEdit")
            formList.Add("ShzVR030Fuhyo22IppanOutputEdit")
        End If

        If m_CommonDS.ShzBaseData.T_ShzBase.Item(0).KeigenTokurei5_1Kbn = True Then
            formList.Add("Shz10PerT05x01xOutputEdit")  '別表：軽減税率の適用を受ける旨の記載がある場合の課税資産の譲渡等の対価の額の計算表(軽減売上割合を使用する課税期間用)
        End If
        If m_CommonDS.ShzBaseData.T_ShzBase.Item(0).KeigenTokurei5_2Kbn = True Then
            formList.Add("Shz10PerT05x02xOutputEdit")  '別表：軽減税率の適用を受ける旨の記載がある場合の課税資産の譲渡等の対価の額の計算表(小売等軽減売上割合を使用する課税期間用)
        End If
        If m_CommonDS.ShzBaseData.T_ShzBase.Item(0).KeigenTokurei5_3Kbn = True Then
            formList.Add("Shz10PerT05x03xOutputEdit")  '別表：軽減税率の適用を受ける旨の記載がある場合の課税仕入れ等の税額の計算表(小売等軽減売上割合を使用する課税期間用)
        End If
        formList.Add("ShzKanpuMeisaiOmoteOutputEdit")
        formList.Add("ShzKanpuMeisaiUraOutputEdit")

        ' イメージコレクションにレポートイメージを一括追加
        Dim collection As New OutputInfoCollection

        For Each form As String In formList
            ' Every form shares the same data set and holder, so the blank submission date and the
            ' chosen number apply to all of them.
            collection.add(MyBase.UserContext, form, 1, ReportSyurui.Preview, allDataSet, data)
        Next

        '一括出力
        Dim controller As New ReportController(Me)
        controller.ReportStart(MyBase.UserContext, OutputSyurui.SInputReport, PrintSyurui.NoSelect, False, collection, False, False)

        ' 開放
        controller = Nothing
        collection = Nothing
        data = Nothing
        allDataSet = Nothing

    End Sub
#End Region

End Class
