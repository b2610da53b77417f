' Lets the user pick the consumption-tax return form style and its related options for the current
' client and period, then saves them when the form closes. Load takes a client-level exclusion
' lock, fetches data through the business-logic gateway and keeps a one-row copy of the base
' record. It then maps the stored values onto the combo and radio buttons, hiding styles that the
' period's dates rule out. Changing the combo re-lays out the option groups for that style.
' Closing validates styles "4" and "5", writes the controls back into the row, saves through the
' gateway, runs a style conversion that compares the copy with the edited row, and then releases
' the lock and disposes both datasets.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005

''' <summary>
''' 消費税申告書様式選択UI
''' 消費税申告書様式選択UI。
''' </summary>
''' <remarks>
''' </remarks>
Public Class frmShzVR030YoshikiSelect
    Inherits frmShzFormBase
    ''' <summary>
    ''' Help topic page, passed to HelpController together with the help file path built in the link
    ''' handler.
    ''' </summary>
    Private Const MyHelpFileName As String = "VR030YoshikiSelectShinkokusho.htm"

#Region "フィールド"
    ''' <summary>UIのデータセット</summary>
    Private _MyData As ShzVR030YoshikiSelectResultData = Nothing

    ''' <summary>消費税基本情報エンティティバックアップ</summary>
    Private _BackupShzBaseData As ShzBaseData = Nothing

    ''' <summary>フォームオープン例外フラグ</summary>
    Private _IsFormOpenException As Boolean = False

    ''' <summary>排他取得フラグ</summary>
    Private _HasExclusion As Boolean = False

    ''' <summary>排他制御用パラメータ</summary>
    Private m_exParam As ExclusionResultData.ExclusionParameters

    ''' <summary>初期の画面サイズ</summary>
    Private _OriginalSizeShinkokushoFuhyoYoshikiSelect As Size

    ''' <summary>初期の画面位置</summary>
    Private _OriginalLocationKeigenTokureiSelect As Point

#End Region 'フィールド

#Region "プロパティ"

    ''' <summary>
    ''' Filled by GetDBData. KazeiKubun, ShowFormData, SaveDataSet, ConvertData and the validators
    ''' all index row 0 of its tables, so they only work after GetDBData has run. Closing disposes
    ''' it and sets it back to Nothing.
    ''' </summary>
    Private Property MyData() As ShzVR030YoshikiSelectResultData
        Get
            Return Me._MyData
        End Get
        Set(ByVal value As ShzVR030YoshikiSelectResultData)
            Me._MyData = value
        End Set
    End Property

    ''' <summary>
    ''' Detached copy of the base row as it was loaded, before any edit on this form. ShowFormData
    ''' takes the annex style from it, IsValidKazeiKikanUriage chooses its source table by its style
    ''' key, and ConvertData passes its values as the "before" side of the conversion.
    ''' </summary>
    Private Property BackupShzBaseData() As ShzBaseData
        Get
            Return Me._BackupShzBaseData
        End Get
        Set(ByVal value As ShzBaseData)
            Me._BackupShzBaseData = value
        End Set
    End Property

    ''' <summary>申告区分</summary>
    Private ReadOnly Property KazeiKubun() As String
        Get
            ' Reads the first client-info row and is used by IsKaniKazeiKomonsaki,
            ' IsIppanKazeiKomonsaki and ConvertData. It throws if MyData is not loaded yet or that
            ' table has no row.
            Return MyData.ShzKomonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn
        End Get
    End Property

    ''' <summary>
    ''' Set only by the Load catch block. Closing then skips validation and saving, but its Finally
    ''' block still releases the lock and disposes the data.
    ''' </summary>
    Private Property IsFormOpenException() As Boolean
        Get
            Return _IsFormOpenException
        End Get
        Set(ByVal value As Boolean)
            _IsFormOpenException = value
        End Set
    End Property

    ''' <summary>排他が取得できている場合True</summary>
    Private Property HasExclusion() As Boolean
        Get
            ' Becomes True only when RegistExclusion succeeds and False again in ReleaseExclusion;
            ' without it Closing neither saves nor releases.
            Return _HasExclusion
        End Get
        Set(ByVal value As Boolean)
            _HasExclusion = value
        End Set
    End Property

    ''' <summary>
    ''' 排他制御用パラメータ
    ''' </summary>
    Private ReadOnly Property MyExclusionParameter() As ExclusionResultData.ExclusionParameters
        Get

            ' The first read fills every field and sets DetailesFuncID, so later reads skip this
            ' block and return the same values, including the same GUID. Registration, the check
            ' and the release therefore all use one parameter set.
            If String.IsNullOrEmpty(m_exParam.DetailesFuncID) Then
                m_exParam.ExclusionGuid = System.Guid.NewGuid.ToString
                m_exParam.JimushoID = UserContext.JimushoID
                m_exParam.UserID = UserContext.User.UserID
                m_exParam.NaibuID = UserContext.Komonsaki.NaibuID
                m_exParam.FromNendo = UserContext.Komonsaki.FromBasicJigyoNendo
                m_exParam.ToNendo = UserContext.Komonsaki.ToBasicJigyoNendo
                m_exParam.SystemFromNendo = UserContext.Komonsaki.FromJigyoNendo
                m_exParam.SystemToNendo = UserContext.Komonsaki.ToJigyoNendo
                m_exParam.SubSystemID = UserContext.SubSystemID
                m_exParam.DetailesFuncID = "ShzF"
            End If

            Return m_exParam
        End Get
    End Property

    ''' <summary>
    ''' Captured once by BackupDesionShinkokushoOption during InitializeForm, before any style is
    ''' applied. ResetDesignShinkokushoOption restores it so each layout starts from the designer
    ''' size.
    ''' </summary>
    Private Property OriginalSizeShinkokushoFuhyoYoshikiSelect() As Size
        Get
            Return _OriginalSizeShinkokushoFuhyoYoshikiSelect
        End Get
        Set(ByVal value As Size)
            _OriginalSizeShinkokushoFuhyoYoshikiSelect = value
        End Set
    End Property

    Private Property OriginalLocationKeigenTokureiSelect() As Point
        Get
            Return _OriginalLocationKeigenTokureiSelect
        End Get
        Set(ByVal value As Point)
            _OriginalLocationKeigenTokureiSelect = value
        End Set
    End Property

#End Region 'プロパティ

#Region "イベントハンドラ"

    ''' <summary>
    ''' Load時イベントハンドラ。
    ''' </summary>
    ''' <param name="sender">イベントソース。</param>
    ''' <param name="e">イベント情報。</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub MyLoad(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ' Order matters here. The lock is taken before data is read, and InitializeForm captures
        ' the original layout before ShowFormData selects a style that may resize it. Data must
        ' also be loaded before ShowFormData and the classification checks read row 0.
        Try
            ' 排他制御登録
            If Not RegistExclusion() Then
                ' The lock was not obtained: RegistExclusion has already shown the message and
                ' left HasExclusion False, so closing saves nothing.
                Me.CloseMe()
                Exit Sub
            End If

            ' 画面の全体初期化
            InitializeForm()

            ' データの取得
            GetDBData()

            ' エンティティデータをフォームに反映
            ShowFormData()

            ' Re-applies the special-calculation rules after ShowFormData has filled the radio
            ' buttons from the stored row. For styles "4" and "5", any part hidden or disabled
            ' here is reset to option 0, overriding the stored value; for other styles it returns
            ' at once.
            SetVisibleEnableKeigenTokureiSelect()

            ' Moves focus to the next control after the style combo in tab order.
            Me.SelectNextControl(Me.cboShinkokushoYoshikiKbn, True, True, True, True)

        Catch ex As Exception
            ' フォームオープン例外フラグ設定
            IsFormOpenException = True
            ' 例外ログ出力及びメッセージボックス表示
            UIUtil.ShowErrorMessage("画面をロードする時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

            ' フォームクローズ
            Me.CloseMe()
        End Try
    End Sub

    ''' <summary>
    ''' Closing時イベントハンドラ。
    ''' Closing時のバリデートスルー処理を行う。
    ''' </summary>
    ''' <param name="sender">イベントソース。</param>
    ''' <param name="e">イベント情報。</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub MyClosing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' The close path runs validate, then SaveDataSet, then SaveDBData. The save sends the row
        ' SaveDataSet has just written, and ConvertData inside SaveDBData compares that row with
        ' the backup.
        Try
            ' Exit Sub inside Try still runs the Finally block. After a failed load, the lock (if
            ' held) is therefore released and the datasets are disposed, with no save.
            If IsFormOpenException Then
                Exit Sub
            End If

            'フォームクローズ時は、排他制御を確認
            If Not HasExclusion Then
                ' Without the lock nothing is saved, but the Finally block still disposes the
                ' datasets.
                Exit Sub
            End If

            '閉じる時は、バリデートして、失敗した場合は閉じないようにする
            If Not ValidateForm() Then
                ' The Finally block sees Cancel True and keeps the lock and data, so the user can
                ' correct the options and close again.
                e.Cancel = True
                Exit Sub
            End If

            ' エンティティデータ作成
            SaveDataSet()

            ' 更新処理
            SaveDBData()

        Catch ex As Exception
            ' An exception here cancels the close, so the form stays open and keeps the lock and
            ' the data.
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            e.Cancel = True
        Finally
            ' Runs on every close that was not cancelled, including after the Exit Sub paths
            ' above. Any cancellation, whether by validation or by an exception, skips release and
            ' disposal.
            If e.Cancel = False Then

                '排他削除
                If HasExclusion Then
                    ReleaseExclusion()
                End If

                'データセット破棄
                If Not MyData Is Nothing Then
                    ' Setting the references to Nothing lets the Is Nothing checks skip sets that
                    ' are already disposed.
                    MyData.Dispose()
                    MyData = Nothing
                End If

                If Not BackupShzBaseData Is Nothing Then
                    BackupShzBaseData.Dispose()
                    BackupShzBaseData = Nothing
                End If
            End If

        End Try

    End Sub

    ''' <summary>
    ''' 消費税申告書様式区分変更時イベントハンドラ。
    ''' </summary>
    ''' <param name="sender">イベントソース。</param>
    ''' <param name="e">イベント情報。</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub cboShinkokushoYoshikiKbn_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboShinkokushoYoshikiKbn.SelectedIndexChanged
        ' Also runs when ShowFormData sets SelectedIndex during load, so the option layout for the
        ' stored style is built there as well.
        Try
            '選択した消費税申告書区分
            Dim shinkokushoYoshikiKubun As String = GetSelectedShinkokushoYosikiKubunValue()
            '消費税申告書、付表をフォーム表示
            ShowShinkokushoYoshikiOption(shinkokushoYoshikiKubun)
        Catch ex As Exception
            ' The error is shown, but the form stays open with whatever part of the layout was
            ' already applied.
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 消費税申告書様式選択リンククリック時イベントハンドラ。
    ''' ヘルプを表示します。
    ''' </summary>
    ''' <param name="sender">イベントソース。</param>
    ''' <param name="e">イベント情報。</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub lblShinkokushoYoshikiKbn_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblShinkokushoYoshikiKbn.LinkClicked
        Try
            ' The help file sits in the folder returned by PathInfo.GetHelpChmPath, and
            ' MyHelpFileName picks the topic inside it.
            HelpController.Instance.ShowHelp(Me.lblShinkokushoYoshikiKbn, System.IO.Path.Combine(PathInfo.GetHelpChmPath(False), "SHZ2005.chm"), MyHelpFileName)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 確認ボタン押下時イベントハンドラ。
    ''' フォームクローズ処理を行う。
    ''' </summary>
    ''' <param name="sender">イベントソース。</param>
    ''' <param name="e">イベント情報。</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub btnAffirmation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click
        Try
            ' Close raises Closing, where validation, saving and lock release happen; if
            ' validation fails, the close is cancelled and the form stays.
            Me.Close()
        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' ファンクションキー押下時イベント。
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Sub uclJalnorexFunctionControl_F10KeyDown() Handles uclJalnorexFunctionControl.F10KeyDown
        Try
            ' F10 only moves focus to the confirm button; F12 below is the key that closes.
            Me.btnAffirmation.Select()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' ファンクションキー押下時イベント。
    ''' F12キー押下時の処理。
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Sub uclJalnorexFunctionControl_F12KeyDown() Handles uclJalnorexFunctionControl.F12KeyDown
        Try
            ' PerformClick goes through btnAffirmation_Click, so F12 follows the same
            ' validate-and-save close path as the button.
            btnAffirmation.PerformClick()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' ファンクションキー押下時イベント。
    ''' SF12キー押下時の処理。
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Sub uclJalnorexFunctionControl_SF12KeyDown() Handles uclJalnorexFunctionControl.SF12KeyDown
        Try
            ' The SF12 key hands over to FormController.AllClose instead of closing only this
            ' form.
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region 'イベントハンドラ

    ''' <summary>
    ''' 初期化処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitializeForm()

        '消費税申告書オプション部分の初期の様式を保存
        Me.BackupDesionShinkokushoOption()

        'リンクラベルにフォーカスがいかないように
        lblShinkokushoYoshikiKbn.TabStop = False

    End Sub

    ''' <summary>
    ''' データ取得処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetDBData()
        ' The gateway returns the whole result set for the current UserContext. Any failure
        ' propagates to MyLoad, which shows the error and closes.
        MyData = New ShzVR030YoshikiSelectBusinessLogicGW().GetData(UserContext)

        ' ImportRow copies row 0 into a separate table, so later edits that SaveDataSet makes to
        ' MyData's row do not alter the backup. T_ShzBase must have at least one row.
        BackupShzBaseData = New ShzBaseData()
        BackupShzBaseData.T_ShzBase.ImportRow(MyData.ShzBase.T_ShzBase(0))
    End Sub

    ''' <summary>
    ''' 保存処理実行時呼び出し。
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Sub SaveDBData()

        ' データセット保存処理
        Call New ShzVR030YoshikiSelectBusinessLogicGW().SetData(UserContext, MyData)

        'データの変換処理
        Call ConvertData()

    End Sub

    ''' <summary>
    ''' データ変換処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ConvertData()

        ' The "Ori" values come from the backup taken at load and the others from the edited row;
        ' both go to ConvertStyleVR030 as before/after pairs.
        Dim OriYoshikiKbn As String
        Dim OriFuhyoYoshikiKbn As String
        Dim OriTokuKazeiShiireKbn As String
        Dim OriKeigenTokurei5_1Kbn As Boolean
        Dim OriKeigenTokurei5_2Kbn As Boolean
        Dim OriKeigenTokurei5_3Kbn As Boolean

        Dim FuhyoYoshikiKbn As String
        Dim TokuKazeiShiireKbn As String
        Dim YoshikiKbn As String
        Dim KeigenTokurei5_1Kbn As Boolean
        Dim KeigenTokurei5_2Kbn As Boolean
        Dim KeigenTokurei5_3Kbn As Boolean

        With BackupShzBaseData.T_ShzBase(0)
            OriYoshikiKbn = .ShinkokushoYoshikiKbn
            OriFuhyoYoshikiKbn = .FuhyoYoshikiKbn
            ' TokuKazeiShiireKbn is a Boolean in the row but is passed as text, so True becomes
            ' "1" and False becomes "0"; the edited row gets the same mapping below.
            OriTokuKazeiShiireKbn = If(.TokuKazeiShiireKbn, "1", "0")
            OriKeigenTokurei5_1Kbn = .KeigenTokurei5_1Kbn
            OriKeigenTokurei5_2Kbn = .KeigenTokurei5_2Kbn
            OriKeigenTokurei5_3Kbn = .KeigenTokurei5_3Kbn
        End With

        With MyData.ShzBase.T_ShzBase(0)
            YoshikiKbn = .ShinkokushoYoshikiKbn
            FuhyoYoshikiKbn = .FuhyoYoshikiKbn
            TokuKazeiShiireKbn = If(.TokuKazeiShiireKbn, "1", "0")
            KeigenTokurei5_1Kbn = .KeigenTokurei5_1Kbn
            KeigenTokurei5_2Kbn = .KeigenTokurei5_2Kbn
            KeigenTokurei5_3Kbn = .KeigenTokurei5_3Kbn
        End With


        ' Runs after SetData has stored the edited row. It receives the client's tax
        ' classification and each old/new pair, for example old style "3" with new "5", and old
        ' annex "0" with new "1".
        Dim shzStyleCnvGw As New ShzOutputStyleConvertLogicGW
        shzStyleCnvGw.ConvertStyleVR030(UserContext, KazeiKubun, _
                                               OriYoshikiKbn, YoshikiKbn, _
                                               OriFuhyoYoshikiKbn, FuhyoYoshikiKbn, _
                                               OriTokuKazeiShiireKbn, TokuKazeiShiireKbn, _
                                               OriKeigenTokurei5_1Kbn, KeigenTokurei5_1Kbn, _
                                               OriKeigenTokurei5_2Kbn, KeigenTokurei5_2Kbn, _
                                               OriKeigenTokurei5_3Kbn, KeigenTokurei5_3Kbn)


    End Sub

    ''' <summary>
    ''' エンティティデータをフォームに反映
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ShowFormData()

        ' Before loading the controls, this narrows the style combo to the styles allowed for the
        ' period from FromJigyoNendo to ToJigyoNendo. If the stored style is not allowed, it
        ' replaces it with a default for that period, usually forcing annex style "1" as well.
        Dim entShzBase As ShzBaseData.T_ShzBaseRow = _
        MyData.ShzBase.T_ShzBase(0)

        '消費税申告書様式区分
        Dim yoshikiKbn As String = entShzBase.ShinkokushoYoshikiKbn
        '付表様式区分
        Dim fuhyoYoshikiKbn As String = BackupShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn
        '令和2年4月改正様式選択中かどうか
        Dim isR02ChukiYoshiki As Boolean = False

        '消費税申告書様式区分コンボ作成
        Dim yoshikiKbnDict As New Dictionary(Of String, String)()
        ' The keys are the style codes stored in ShinkokushoYoshikiKbn. They are added newest
        ' first, so the combo lists "5" at the top and "0" at the bottom.
        yoshikiKbnDict.Add("5", "令和2年4月改正様式")
        yoshikiKbnDict.Add("4", "令和元年10月改正様式")
        yoshikiKbnDict.Add("3", "平成27年10月改正様式")
        yoshikiKbnDict.Add("2", "平成27年4月改正様式")
        yoshikiKbnDict.Add("1", "平成26年4月改正様式")
        yoshikiKbnDict.Add("0", "平成9年4月改正様式")

        Me.cboShinkokushoYoshikiKbn.Items.Clear()

        For Each key As String In yoshikiKbnDict.Keys
            ' The key is stored as the item's value; the hide loop below and
            ' GetSelectedShinkokushoYosikiKubunValue read it back through Value.
            Me.cboShinkokushoYoshikiKbn.Items.Add( _
            New GrapeCity.Win.Input.ComboItem(0, Nothing, yoshikiKbnDict(key), String.Empty, key))
        Next

        '非表示にする項目一覧を作成
        Dim showList As New List(Of String)()
        ' showList starts with every key and holds the keys to hide; each branch below removes the
        ' keys that stay visible. A branch then checks whether the stored key is still in the
        ' list, meaning it would be hidden, and if so swaps in that branch's default.
        showList.AddRange(yoshikiKbnDict.Keys)

        Dim fromDate As DateTime = UserContext.Komonsaki.FromJigyoNendo
        Dim toDate As DateTime = UserContext.Komonsaki.ToJigyoNendo

        ' Only the first matching branch applies. Each branch compares the start and end of the
        ' period against literal cutoff dates.
        If toDate <= DateValue("2014/03/31") Then
            '指定された課税期間が平成26年3月31日以前で閉じている場合
            ' 消費税申告書様式区分は「平成9年4月改正様式」のみ選択可能

            showList.Remove("0")
            ' This branch forces annex "1" whatever style was stored. Only "0" stays visible, so a
            ' stored "3", for example, is still in showList and becomes "0".
            fuhyoYoshikiKbn = "1"
            If showList.Contains(yoshikiKbn) Then
                yoshikiKbn = "0"
            End If

        ElseIf fromDate <= DateValue("2014/03/31") _
         AndAlso DateValue("2014/04/01") <= toDate Then
            '指定された課税期間が平成26年4月1日をまたがっている場合
            '平成9年4月改正様式・平成26年4月改正様式を除外

            showList.RemoveAll( _
                    Function(ByVal s As String) ( _
                    New String() {"1", "0"}).Contains(s))

            ' Keys "1" and "0" stay visible. A stored "0" or "1" is kept with the backup's annex
            ' style; anything else becomes "1".
            If showList.Contains(yoshikiKbn) Then
                yoshikiKbn = "1"
            End If

        ElseIf DateValue("2014/04/01") <= fromDate _
        AndAlso toDate <= DateValue("2015/03/31") Then
            '指定された課税期間が平成27年3月31日以前で閉じている場合
            ' 「平成26年4月改正様式」を除外

            showList.Remove("1")

            ' Only "1" stays visible. A stored "1" keeps its annex value; any other key becomes
            ' "1" with annex "1".
            If showList.Contains(yoshikiKbn) Then
                yoshikiKbn = "1"
                fuhyoYoshikiKbn = "1"
            End If

        ElseIf fromDate <= DateValue("2019/09/30") _
        AndAlso DateValue("2019/10/01") <= toDate _
        AndAlso toDate <= DateValue("2020/03/31") Then
            '指定された課税期間が令和元年9月30日以前に開始し、令和元年10月1日から令和2年3月31日の間に終了する場合
            '「令和元年10月改正様式」「平成27年10月改正様式」を除外

            showList.RemoveAll( _
                    Function(ByVal s As String) ( _
                    New String() {"4", "3"}).Contains(s))

            ' Keys "4" and "3" stay visible. A stored key outside them becomes "4" with annex "1",
            ' and isR02ChukiYoshiki makes the special-calculation options start at option 0
            ' further down.
            If showList.Contains(yoshikiKbn) Then
                yoshikiKbn = "4"
                fuhyoYoshikiKbn = "1"
                isR02ChukiYoshiki = True
            End If

        ElseIf fromDate <= DateValue("2019/09/30") _
        AndAlso DateValue("2020/04/01") <= toDate Then
            '指定された課税期間が令和元年9月30日以前に開始し、令和2年4月1日以降に終了する場合
            '「令和2年4月改正様式」「令和元年10月改正様式」「平成27年10月改正様式」を除外

            showList.RemoveAll( _
                    Function(ByVal s As String) ( _
                    New String() {"5", "4", "3"}).Contains(s))

            ' Same pattern, with "5", "4" and "3" visible and "5" as the default.
            If showList.Contains(yoshikiKbn) Then
                yoshikiKbn = "5"
                fuhyoYoshikiKbn = "1"
                isR02ChukiYoshiki = True
            End If

        ElseIf DateValue("2019/10/01") <= fromDate Then

            If DateValue("2019/10/01") <= toDate AndAlso _
            toDate <= DateValue("2020/03/31") Then
                '令和元年10月以降に開始された課税期間で、終了日が令和2年3月31日以前の場合

                '「令和元年10月改正様式」を除外
                showList.Remove("4")

                ' This sub-branch does not test the stored key: style "4" and annex "1" are set
                ' every time, so a stored "5", for example, is replaced by "4".
                yoshikiKbn = "4"
                fuhyoYoshikiKbn = "1"


            ElseIf DateValue("2020/04/01") <= toDate AndAlso _
               toDate <= DateValue("2022/03/31") Then
                '令和2年4月1日以降に終了する課税期間で令和4年3月31日以前の場合

                '「令和2年4月改正様式」「令和元年10月改正様式」を除外
                showList.RemoveAll( _
                        Function(ByVal s As String) ( _
                        New String() {"5", "4"}).Contains(s))

                ' Keys "5" and "4" stay visible; a stored key outside them becomes "5" with annex
                ' "1" and the special-calculation options cleared.
                If showList.Contains(yoshikiKbn) Then
                    yoshikiKbn = "5"
                    fuhyoYoshikiKbn = "1"
                    isR02ChukiYoshiki = True

                End If
            ElseIf DateValue("2022/04/01") <= toDate Then
                '令和4年4月1日以降に終了する課税期間の場合

                '「令和2年4月改正様式」を除外
                showList.Remove("5")

                ' Only "5" stays visible; any other stored key becomes "5" with annex "1" and the
                ' special-calculation options cleared.
                If showList.Contains(yoshikiKbn) Then
                    yoshikiKbn = "5"
                    fuhyoYoshikiKbn = "1"
                    isR02ChukiYoshiki = True

                End If
            End If

        Else
            ' Fallback for all other periods. The default starts as the stored key, so when
            ' neither IsIppanKazeiKomonsaki nor IsKaniKazeiKomonsaki is True, no key is removed,
            ' every entry stays hidden, and only the annex style changes to "1".
            Dim tempFromDateKazeiKubun As String = yoshikiKbn

            ' The Select Case splits the period start into three contiguous ranges. Each range
            ' removes the keys that stay visible and sets the default that replaces a stored key
            ' which would be hidden.
            If IsIppanKazeiKomonsaki() Then
                'すでに保存されている様式が「抹消様式」である場合
                Select Case fromDate
                    ' For a start in the first range whose end fits neither sub-range, no key is
                    ' removed, but the default is still set to "1".
                    Case Is <= DateValue("2015/03/31")

                        If DateValue("2015/04/01") <= toDate AndAlso _
                            toDate <= DateValue("2015/09/30") Then
                            '平成27年4月1日以降かつ平成27年09月30日までの期間で
                            '「平成26年4月改正様式」「平成27年4月改正様式」が
                            '抹消されてしまう場合

                            '上記、抹消様式を表示項目から除外

                            showList.RemoveAll( _
                                  Function(ByVal s As String) ( _
                                  New String() {"2", "1"}).Contains(s))

                        ElseIf DateValue("2015/10/01") <= toDate Then
                            '平成27年10月1日以降に期間が及んでいる場合

                            '上記、抹消様式を表示項目から除外
                            showList.RemoveAll( _
                                      Function(ByVal s As String) ( _
                                      New String() {"3", "2", "1"}).Contains(s))
                        End If
                        '上記で抹消された様式を選択されている場合
                        tempFromDateKazeiKubun = "1"


                    ' A Case X To Y range includes both ends.
                    Case DateValue("2015/04/01") To DateValue("2015/09/30")

                        If toDate <= DateValue("2015/09/30") Then
                            '平成27年09月30日中に期間が閉じている場合

                            '「平成27年4月改正様式」を表示項目から除外
                            showList.Remove("2")

                        ElseIf DateValue("2015/10/01") <= toDate Then
                            '平成27年10月1日以降に期間が及んでいる場合

                            '上記、抹消様式を表示項目から除外
                            showList.RemoveAll( _
                                      Function(ByVal s As String) ( _
                                      New String() {"3", "2"}).Contains(s))
                        End If
                        '上記で抹消された様式を選択されている場合
                        tempFromDateKazeiKubun = "2"

                    ' For a start on or after the last cutoff, only "3" stays visible, and it is
                    ' also the default.
                    Case Is >= DateValue("2015/10/01")
                        '平成27年10月1日以降

                        showList.Remove("3")

                        tempFromDateKazeiKubun = "3"
                End Select

            ElseIf IsKaniKazeiKomonsaki() Then
                'すでに保存されている様式が「抹消様式」である場合
                Select Case fromDate
                    ' Same structure as the branch above but with later cutoffs; for example, a
                    ' start and end that both fall in the middle range leave only "2" visible.
                    Case Is <= DateValue("2015/03/31")

                        If DateValue("2015/04/01") <= toDate AndAlso _
                            toDate <= DateValue("2015/12/31") Then
                            '平成27年4月1日以降かつ平成27年12月31日までの期間で
                            '「平成26年4月改正様式」「平成27年4月改正様式」が
                            '抹消されてしまう場合

                            '上記、抹消様式を表示項目から除外

                            showList.RemoveAll( _
                                  Function(ByVal s As String) ( _
                                  New String() {"2", "1"}).Contains(s))

                        ElseIf DateValue("2016/01/01") <= toDate Then
                            '平成28年1月1日以降に期間が及んでいる場合

                            '上記、抹消様式を表示項目から除外
                            showList.RemoveAll( _
                                      Function(ByVal s As String) ( _
                                      New String() {"3", "2", "1"}).Contains(s))
                        End If
                        '上記で抹消された様式を選択されている場合
                        tempFromDateKazeiKubun = "1"


                    Case DateValue("2015/04/01") To DateValue("2015/12/31")

                        If toDate <= DateValue("2015/12/31") Then
                            '平成27年12月31日中に期間が閉じている場合

                            '「平成27年4月改正様式」を表示項目から除外
                            showList.Remove("2")

                        ElseIf DateValue("2016/01/01") <= toDate Then
                            '平成28年1月1日に期間が及んでいる場合

                            '上記、抹消様式を表示項目から除外
                            showList.RemoveAll( _
                                      Function(ByVal s As String) ( _
                                      New String() {"3", "2"}).Contains(s))
                        End If
                        '上記で抹消された様式を選択されている場合
                        tempFromDateKazeiKubun = "2"

                    Case Is >= DateValue("2016/01/01")
                        '平成28年1月1日以降

                        showList.Remove("3")

                        tempFromDateKazeiKubun = "3"
                End Select

            End If

            ' Example: in the IsIppanKazeiKomonsaki case, a start in the middle range with an end
            ' past that Select's last cutoff leaves "3" and "2" visible. A stored "5" is still in
            ' showList, so it becomes "2" and the annex becomes "1"; a stored "3" is kept.
            If showList.Contains(yoshikiKbn) Then
                yoshikiKbn = tempFromDateKazeiKubun
                fuhyoYoshikiKbn = "1"
            End If

        End If

        '一覧に残っている項目を非表示にする
        For index As Integer = 0 To Me.cboShinkokushoYoshikiKbn.Items.Count - 1

            ' Any key still in showList is hidden here. Hidden items stay in the list; only their
            ' Visible flag changes.
            Dim key As String = Me.cboShinkokushoYoshikiKbn.Items(index).Value.ToString()
            If showList.Contains(key) Then

                Me.cboShinkokushoYoshikiKbn.Items(index).Visible = False

            End If
        Next

        ' Setting SelectedIndex here fires cboShinkokushoYoshikiKbn_SelectedIndexChanged, which
        ' lays out the option groups for the chosen style. The Enabled checks further down depend
        ' on that layout having run first.
        Me.cboShinkokushoYoshikiKbn.SelectedIndex = Me.cboShinkokushoYoshikiKbn.FindStringExact(yoshikiKbn, -1, CType(2, GrapeCity.Win.Input.TargetMember))

        '付表様式区分
        If "1".Equals(fuhyoYoshikiKbn) Then
            ' The annex style comes from the backup or from the default chosen above, not from the
            ' edited row; any value other than "1" selects option 0.
            optFuhyoYoshikiKbn1.Checked = True
        Else
            optFuhyoYoshikiKbn0.Checked = True
        End If

        'R2.4改正様式に切り替えた時は、特例の計算表を使用しない状態にする
        If isR02ChukiYoshiki Then
            ' isR02ChukiYoshiki is set when the stored style was replaced by "4" or "5" above, so
            ' the record starts with all three special-calculation options at option 0 instead of
            ' the stored flags.
            optKeigenTokurei5_1kbn0.Checked = True
            optKeigenTokurei5_2Kbn0.Checked = True
            optKeigenTokurei5_3Kbn0.Checked = True
        Else
            '中小事業者の税額計算の特例の様式選択区分
            If entShzBase.KeigenTokurei5_1Kbn Then
                optKeigenTokurei5_1kbn1.Checked = True
            Else
                optKeigenTokurei5_1kbn0.Checked = True
            End If

            ' When IsKaniKazeiKomonsaki is True, only 5_1 is loaded from the row; 5_2 and 5_3
            ' start at option 0.
            If IsKaniKazeiKomonsaki() Then
                optKeigenTokurei5_2Kbn0.Checked = True
                optKeigenTokurei5_3Kbn0.Checked = True
            Else
                If entShzBase.KeigenTokurei5_2Kbn Then
                    optKeigenTokurei5_2Kbn1.Checked = True
                Else
                    optKeigenTokurei5_2Kbn0.Checked = True
                End If
                If entShzBase.KeigenTokurei5_3Kbn Then
                    optKeigenTokurei5_3Kbn1.Checked = True
                Else
                    optKeigenTokurei5_3Kbn0.Checked = True
                End If
            End If
        End If

        '特定課税仕入れの有無区分
        If Me.gpbTokuKazeiShiireKbn.Enabled Then
            ' The group's Enabled state was set by ShowShinkokushoYoshikiOption for the selected
            ' style, and where it disabled the group it already forced option 0. The stored flag
            ' is therefore loaded only into an enabled group.
            If entShzBase.TokuKazeiShiireKbn Then
                optTokuKazeiShiireKbn1.Checked = True
            Else
                optTokuKazeiShiireKbn0.Checked = True
            End If
        End If

        '還付申告に関する明細書の様式選択区分
        If gpbKanpuYoshikiSelect.Enabled Then
            ' Same dependency as above: the stored refund-statement style is loaded only when the
            ' group is enabled; a disabled group keeps the option ShowShinkokushoYoshikiOption
            ' set.
            If "1".Equals(entShzBase.KanpuYoshikiKbn) Then
                optKanpuYoshikiKbn1.Checked = True
            Else
                optKanpuYoshikiKbn0.Checked = True
            End If
        End If

        '様式確認メッセージ区分
        If entShzBase.YoshikiMessageKbn Then
            optYoshikiMessageKbn1.Checked = True
        Else
            optYoshikiMessageKbn0.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' フォームのデータをデータセットに反映
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SaveDataSet()

        ' Called from Closing only after ValidateForm has passed. A hidden annex panel, as with
        ' styles "0" and "4", stores "1". Hidden or disabled groups are still read from their
        ' radio buttons, which the layout methods set to a fixed option when they hide or disable
        ' them.
        Dim entShzBase As ShzBaseData.T_ShzBaseRow = _
        MyData.ShzBase.T_ShzBase(0)

        '消費税申告書様式区分
        entShzBase.ShinkokushoYoshikiKbn = GetSelectedShinkokushoYosikiKubunValue()

        '付表様式区分
        '隠れている場合は常に1
        entShzBase.FuhyoYoshikiKbn = If(pnlFuhyoYoshiki.Visible, If(optFuhyoYoshikiKbn1.Checked, "1", "0"), "1")

        '特定課税仕入れの有無区分
        entShzBase.TokuKazeiShiireKbn = If(optTokuKazeiShiireKbn1.Checked, True, False)

        '還付申告に関する明細書の様式区分
        entShzBase.KanpuYoshikiKbn = If(optKanpuYoshikiKbn1.Checked, "1", "0")

        '様式確認メッセージ区分
        entShzBase.YoshikiMessageKbn = If(optYoshikiMessageKbn1.Checked, True, False)

        '中小事業者の税額計算の特例の様式選択区分
        entShzBase.KeigenTokurei5_1Kbn = If(optKeigenTokurei5_1kbn1.Checked, True, False)

        ' 5_2 and 5_3 are written for every client; when IsKaniKazeiKomonsaki is True, the loading
        ' code leaves them at option 0.
        entShzBase.KeigenTokurei5_2Kbn = If(optKeigenTokurei5_2Kbn1.Checked, True, False)

        entShzBase.KeigenTokurei5_3Kbn = If(optKeigenTokurei5_3Kbn1.Checked, True, False)

    End Sub

    ''' <summary>
    ''' 選択されている消費税申告書様式区分のキー値を取得する
    ''' </summary>
    ''' <returns>キー値</returns>
    ''' <remarks></remarks>
    Private Function GetSelectedShinkokushoYosikiKubunValue() As String
        ' Returns String.Empty when nothing is selected. That matches no Case in
        ' ShowShinkokushoYoshikiOption and no key tested in ValidateForm, so an empty selection
        ' hides the option groups and skips validation.
        Dim rtnShinkokushoYoshikiKubun As String = String.Empty

        If Me.cboShinkokushoYoshikiKbn.SelectedIndex <> -1 Then
            rtnShinkokushoYoshikiKubun = Me.cboShinkokushoYoshikiKbn.SelectedItem.Value.ToString()
        End If

        Return rtnShinkokushoYoshikiKubun
    End Function

    ''' <summary>
    ''' 消費税申告書様式区分のコンボを変更したときの画面の表示について
    ''' </summary>
    ''' <param name="shinkokushoYoshikiKubun"></param>
    ''' <remarks></remarks>
    Private Sub ShowShinkokushoYoshikiOption(ByVal shinkokushoYoshikiKubun As String)

        ' Every optional part is hidden first, so each change of style starts from the same base
        ' before the Case below turns its own parts on.
        Me.pnlFuhyoYoshiki.Visible = False
        Me.lblShinkokushoYoshiki.Visible = False
        Me.lblYoshikiKbnChuki.Visible = False
        Me.pnlChukiR02April.Visible = False
        Me.gpbTokuKazeiShiireKbn.Visible = False
        Me.gpbKanpuYoshikiSelect.Visible = False
        Me.gpbKeigenTokureiSelect.Visible = False
        Me.lblKyuzeiritsuTorihikiNashi.Visible = False
        Me.lblKyuzeiritsuTorihikiAri.Visible = False

        ' Restores the group size and the special-calculation group's position captured at load.
        ' Without this, choosing "5" repeatedly would keep enlarging the group.
        Me.ResetDesignShinkokushoOption()

        '選択した消費税申告書様式区分が
        Select Case shinkokushoYoshikiKubun

            '改正様式「平成9年4月」

            Case "0"

                Me.lblShinkokushoYoshiki.Visible = True

                '特定課税仕入れの有無区分
                Me.gpbTokuKazeiShiireKbn.Visible = True
                ' Style "0" disables this group and forces option 0. The refund-statement group
                ' stays editable here, unlike styles "1" to "3", where it is fixed to option 1.
                gpbTokuKazeiShiireKbn.Enabled = False
                optTokuKazeiShiireKbn0.Checked = True

                '還付申告に関する明細書の様式選択区分
                Me.gpbKanpuYoshikiSelect.Visible = True
                Me.gpbKanpuYoshikiSelect.Enabled = True

                '改正様式「平成26年4月」 
            Case "1"

                ' 特定課税仕入れの有無区分
                Me.gpbTokuKazeiShiireKbn.Visible = True
                Me.gpbTokuKazeiShiireKbn.Enabled = False
                optTokuKazeiShiireKbn0.Checked = True

                ' 還付申告に関する明細書の様式選択
                Me.gpbKanpuYoshikiSelect.Visible = True
                Me.gpbKanpuYoshikiSelect.Enabled = False
                optKanpuYoshikiKbn1.Checked = True

                '付表様式区分のフォーム表示処理
                ShowFuhyoYoshikiPanel(shinkokushoYoshikiKubun)

                '改正様式「平成27年4月」 
            Case "2"

                '特定課税仕入れの有無区分
                If IsKaniKazeiKomonsaki() = False Then

                    '注記を表示
                    lblYoshikiKbnChuki.Visible = True

                End If

                Me.gpbTokuKazeiShiireKbn.Visible = True
                Me.gpbTokuKazeiShiireKbn.Enabled = False
                optTokuKazeiShiireKbn0.Checked = True

                '還付申告に関する明細書の様式選択区分
                Me.gpbKanpuYoshikiSelect.Visible = True
                Me.gpbKanpuYoshikiSelect.Enabled = False
                optKanpuYoshikiKbn1.Checked = True

                '付表様式区分のフォーム表示処理
                ShowFuhyoYoshikiPanel(shinkokushoYoshikiKubun)

                '改正様式「平成27年10月」 
            Case "3"

                Me.gpbTokuKazeiShiireKbn.Visible = True
                If IsIppanKazeiKomonsaki() Then
                    Me.gpbTokuKazeiShiireKbn.Enabled = True
                Else
                    Me.gpbTokuKazeiShiireKbn.Enabled = False
                    optTokuKazeiShiireKbn0.Checked = True
                End If

                Me.gpbKanpuYoshikiSelect.Visible = True
                Me.gpbKanpuYoshikiSelect.Enabled = False
                optKanpuYoshikiKbn1.Checked = True

                '付表様式区分のフォーム表示処理
                ShowFuhyoYoshikiPanel(shinkokushoYoshikiKubun)

                '令和元年10月改正様式
            Case "4"
                ' Style "4" shows no annex panel, so SaveDataSet stores annex "1"; only the
                ' special-calculation group is set up here.
                SetVisibleEnableKeigenTokureiSelect()

                '令和2年4月改正様式
            Case "5"

                Me.pnlChukiR02April.Visible = True
                Me.lblKyuzeiritsuTorihikiNashi.Visible = True
                Me.lblKyuzeiritsuTorihikiAri.Visible = True

                '付表様式区分のフォーム表示処理
                ShowFuhyoYoshikiPanel(shinkokushoYoshikiKubun)

                SetVisibleEnableKeigenTokureiSelect()

                ' The outer group is enlarged only when SetVisibleEnableKeigenTokureiSelect left
                ' the special-calculation group visible. Example: with an annex panel 40 high,
                ' plusHeight is 66, so the outer group grows by 74 and the special-calculation
                ' group moves down by 66.
                If gpbKeigenTokureiSelect.Visible Then

                    Dim plusHeight As Integer = 26 + pnlFuhyoYoshiki.Size.Height
                    Dim plusTop As Integer = 8

                    '消費税申告書の様式グループ領域を下に広げ
                    gpbShinkokushoFuhyoYoshikiSelect.Size = New Size( _
                            gpbShinkokushoFuhyoYoshikiSelect.Size.Width, _
                            gpbShinkokushoFuhyoYoshikiSelect.Size.Height + _
                            (plusHeight + plusTop))

                    '中小事業者の税額計算の特例の様式選択区分を下に隠れたパネルの分だけ下に下げる
                    gpbKeigenTokureiSelect.Location = _
                     New Point(gpbKeigenTokureiSelect.Location.X, _
                               gpbKeigenTokureiSelect.Location.Y + plusHeight)
                End If

        End Select

    End Sub

    ''' <summary>
    ''' 排他登録処理
    ''' </summary>
    ''' <returns>排他処理結果</returns>
    ''' <remarks></remarks>
    Private Function RegistExclusion() As Boolean
        ' HasExclusion is cleared first so a failed attempt cannot leave an earlier True in place;
        ' the method returns True only when the controller reports CheckResult True.
        Dim result As Boolean = False
        HasExclusion = False

        Dim exControler As New ExclusionController
        ' Registers at client level. This is the first read of MyExclusionParameter, which fixes
        ' the parameter values that ReleaseExclusion uses later.
        Dim exResultData As ExclusionResultData = exControler.ExclusionRegister(UserContext, MyExclusionParameter, ExclusionResultData.ExclusionLevel.Komonsaki, False)

        ' On failure the "Exclusion_Err_Komonsaki" message is shown, and MyLoad then closes the
        ' form.
        If Not exResultData.CheckResult Then
            '呼び出し元ロック中
            UIUtil.ShowMessage(UserContext, "Exclusion_Err_Komonsaki", "", "", "", "", "", "")
        Else
            result = True

            HasExclusion = True
        End If

        Return result

    End Function

    ''' <summary>
    ''' 排他解放処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ReleaseExclusion()
        Dim exControler As New ExclusionController

        'すでに排他が取れていないことを確認してから解放
        Dim exResultData As ExclusionResultData = exControler.ExclusionCheck(UserContext, MyExclusionParameter, ExclusionResultData.ExclusionLevel.None, False)

        ' Release is requested only when ExclusionCheck returns CheckResult False. HasExclusion is
        ' cleared either way, so Closing will not attempt it again.
        If Not exResultData.CheckResult Then
            exControler.ExclusionRelease(UserContext, MyExclusionParameter, True)
        End If

        HasExclusion = False
        exControler = Nothing
    End Sub

    ''' <summary>
    ''' バリデートスルー処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Function ValidateForm() As Boolean
        ' Only styles "4" and "5" are checked; every other key, including an empty selection,
        ' passes and the form closes.
        Dim shinkokushoYoshiki As String = Me.GetSelectedShinkokushoYosikiKubunValue()

        '令和元年10月改正様式・令和2年4月改正様式以外の場合はバリデートスルー
        If New String() {"5", "4"}.Contains(shinkokushoYoshiki) Then
            '課税期間売上の入力値チェック
            If Not IsValidKazeiKikanUriage() Then
                ' The first failing check returns at once, so each close attempt shows at most one
                ' error message.
                Return False
            End If
            '中小事業者の税額計算の特例の種別のいずれかが相互に排他な場合などの組み合わせで選択されている場合のチェック
            If Not IsValidMultiSelectKeigenTokurei() Then
                Return False
            End If

        End If

        Return True
    End Function

    ''' <summary>
    ''' 課税期間売上の入力値が正常であるかどうか
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsValidKazeiKikanUriage() As Boolean
        ' Reads the taxable-sales figure from the return table that matches the style stored at
        ' load (BackupShzBaseData), not the style now selected. It rejects any special-calculation
        ' option when that figure exceeds 50,000,000.
        Dim rtnValue As Boolean = True

        '申告書様式と別表様式
        Dim oldYoshikiKbn As String = BackupShzBaseData.T_ShzBase(0).ShinkokushoYoshikiKbn

        Dim shzKazeiUriage As Decimal
        Dim translateDs As DataSet = Nothing
        Dim translateTableName As String = String.Empty
        Dim translateColumnName As String = String.Empty
        ' Multiplier for the stored figure. Only the IsKaniKazeiKomonsaki-False tables for style
        ' "3" and the Case Else styles use 1000; all other tables are taken as is.
        Dim maruAgeUnit As Decimal = Decimal.One

        If IsKaniKazeiKomonsaki() Then

            ' Every table in this branch uses the column KaniKingaku16; Case Else covers "4", "5"
            ' and any other key.
            translateColumnName = "KaniKingaku16"
            Select Case oldYoshikiKbn
                Case "0"
                    translateTableName = "T_ShzShinkokushoKani"
                    translateDs = MyData.ShzShinkokushoKani
                Case "1"
                    translateTableName = "T_Shz8perShinkokushoKani"
                    translateDs = MyData.Shz8perShinkokushoKani
                Case "2", "3"
                    translateTableName = "T_Shz6ShuShinkokushoKani"
                    translateDs = MyData.Shz6ShuShinkokushoKani
                Case Else
                    translateTableName = "T_Shz10PerShinkokushokani"
                    translateDs = MyData.Shz10PerShinkokushoKani
            End Select

        Else

            ' Keys "1" and "2" share one table; "3" and Case Else use a unit of 1000.
            translateColumnName = "KijunkikanKazeiuriage"
            Select Case oldYoshikiKbn
                Case "0"
                    translateTableName = "T_ShzShinkokushoIppan"
                    translateDs = MyData.ShzShinkokushoIppan
                Case "1", "2"
                    translateTableName = "T_Shz8perShinkokushoIppan"
                    translateDs = MyData.Shz8perShinkokushoIppan
                Case "3"
                    translateTableName = "T_ShzV272ShinkokushoIppan"
                    translateDs = MyData.ShzV272ShinkokushoIppan
                    maruAgeUnit = 1000
                Case Else
                    translateTableName = "T_Shz10PerShinkokushoIppan"
                    translateDs = MyData.Shz10PerShinkokushoIppan
                    maruAgeUnit = 1000
            End Select

        End If

        ' Example: a record loaded with style "5" (not the kani case) that stores 60,000 gives
        ' 60,000 × 1000 = 60,000,000, which is over the limit. The same 60,000 under style "1"
        ' stays 60,000 and passes. The chosen table must have a row.
        shzKazeiUriage = NullReplace.NDec(translateDs.Tables(translateTableName).Rows(0).Item(translateColumnName)) * maruAgeUnit

        '課税売上高が、5000万円を超える場合
        If 50000000D < shzKazeiUriage Then
            ' A figure fails only if it is strictly above 50,000,000 and at least one of the three
            ' options is on; exactly 50,000,000 passes.
            If optKeigenTokurei5_1kbn1.Checked OrElse _
                optKeigenTokurei5_2Kbn1.Checked OrElse _
                optKeigenTokurei5_3Kbn1.Checked Then


                rtnValue = False

                'エラー メッセージ出力を行う。
                ShzUICommon.ShowErrorMessage(Me, "Shz_Err_Tokurei_K_UriageOver")

                ' Focus returns to the control after the style combo so the user can correct the
                ' options.
                Me.SelectNextControl(Me.cboShinkokushoYoshikiKbn, True, True, True, True)
            End If
        End If
        translateDs = Nothing

        Return rtnValue
    End Function

    ''' <summary>
    ''' 中小事業者の税額計算の特例の種別のいずれかが相互に排他な場合などの組み合わせで選択されている場合のチェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsValidMultiSelectKeigenTokurei() As Boolean
        ' Only when IsKaniKazeiKomonsaki is False: 5_2 may not be combined with 5_1 or 5_3. For
        ' example, 5_2 with 5_3 fails, while 5_1 with 5_3 passes.
        Dim rtnValue As Boolean = True

        '簡易課税用の場合は実行すべきではない
        If Not IsKaniKazeiKomonsaki() Then


            If optKeigenTokurei5_2Kbn1.Checked Then

                If optKeigenTokurei5_1kbn1.Checked OrElse _
                           optKeigenTokurei5_3Kbn1.Checked Then

                    rtnValue = False

                    'エラー メッセージ出力を行う。
                    ShzUICommon.ShowErrorMessage(Me, "Shz_Err_TokureiChofuku")

                    Me.SelectNextControl(Me.cboShinkokushoYoshikiKbn, True, True, True, True)
                End If

            End If

        End If

        Return rtnValue
    End Function

    ''' <summary>
    ''' 簡易課税用の消費税申告書ならばtrue
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsKaniKazeiKomonsaki() As Boolean
        ' Only "1" returns True. Any value other than "0", "1" or "2" makes both this and
        ' IsIppanKazeiKomonsaki return False.
        Dim rtnValue As Boolean = False

        If "1".Equals(KazeiKubun) Then
            rtnValue = True
        ElseIf New String() {"0", "2"}.Contains(KazeiKubun) Then
            rtnValue = False
        End If

        Return rtnValue
    End Function

    ''' <summary>
    ''' 一般用の消費税申告書ならばtrue
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsIppanKazeiKomonsaki() As Boolean
        ' "0" and "2" return True; the ElseIf only repeats the default False.
        Dim rtnValue As Boolean = False

        If New String() {"0", "2"}.Contains(KazeiKubun) Then
            rtnValue = True
        ElseIf "1".Equals(KazeiKubun) Then
            rtnValue = False
        End If

        Return rtnValue
    End Function


    ''' <summary>
    ''' 中小事業者の税額計算の特例選択の入力項目を選択している消費税申告書様式区分によって表示・非表示・編集可能・不可能を設定します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetVisibleEnableKeigenTokureiSelect()

        '処理する消費税様式区分
        Dim shinkokushoYoshikiKubun As String = GetSelectedShinkokushoYosikiKubunValue()

        '令和元年10月改正様式・令和2年4月改正様式以外の場合は処理を行わない
        If Not New String() {"5", "4"}.Contains(shinkokushoYoshikiKubun) Then
            ' For other styles the group stays hidden, as ShowShinkokushoYoshikiOption left it
            ' before calling here.
            Exit Sub
        End If

        ' Three flags, one for the whole group and one each for the 5_2 and 5_3 rows. They start
        ' True and are only ever turned off, based on the period start (FromJigyoNendo) compared
        ' with two literal cutoffs.
        Dim showPrimaryGroup As Boolean = True

        Dim showKeigenTokurei5_2 As Boolean = True
        Dim showKeigenTokurei5_3 As Boolean = True

        If IsIppanKazeiKomonsaki() Then

            ' From the later cutoff on, the whole group is hidden; from the earlier cutoff on,
            ' only 5_3 is disabled; before that, all three rows stay usable.
            If #10/1/2023# <= UserContext.Komonsaki.FromJigyoNendo Then
                '令和5年10月1日以後に開始する課税期間の場合
                showPrimaryGroup = False
            ElseIf #10/1/2020# <= UserContext.Komonsaki.FromJigyoNendo Then
                '令和2年10月1日以後に開始する課税期間の場合
                showKeigenTokurei5_3 = False
            End If

        ElseIf IsKaniKazeiKomonsaki() Then

            ' From the later cutoff on, the whole group is hidden; before it, only 5_1 stays
            ' usable.
            If #10/1/2023# <= UserContext.Komonsaki.FromJigyoNendo Then
                showPrimaryGroup = False
            Else
                showKeigenTokurei5_2 = False
                showKeigenTokurei5_3 = False
            End If

        End If

        '中小事業者の税額計算の特例の種別選択グループのパネルを表示
        Me.gpbKeigenTokureiSelect.Visible = showPrimaryGroup
        ' Hidden options are forced to option 0 because SaveDataSet reads the radio buttons
        ' regardless of visibility, so it stores False for them.
        If Not showPrimaryGroup Then
            '表示されていないものは使用しない状態にする
            optKeigenTokurei5_1kbn0.Checked = True
            optKeigenTokurei5_2Kbn0.Checked = True
            optKeigenTokurei5_3Kbn0.Checked = True
        End If

        'Enableを落とす
        If Not showKeigenTokurei5_2 Then

            ' Disabled rows are also forced to option 0, so the saved flag is False even though
            ' the user can no longer change it.
            lblKeigenTokurei5_2Kbn.Enabled() = False
            optKeigenTokurei5_2Kbn0.Enabled() = False
            optKeigenTokurei5_2Kbn1.Enabled() = False

            '使用しない状態にする
            optKeigenTokurei5_2Kbn0.Checked = True
        End If

        If Not showKeigenTokurei5_3 Then

            lblKeigenTokurei5_3Kbn.Enabled() = False
            optKeigenTokurei5_3Kbn0.Enabled() = False
            optKeigenTokurei5_3Kbn1.Enabled() = False

            '使用しない状態にする
            optKeigenTokurei5_3Kbn0.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' 消費税申告書オプション部分の初期の様式を保存
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub BackupDesionShinkokushoOption()

        ' Called from InitializeForm before ShowFormData selects a style, so these are the
        ' designer values that ResetDesignShinkokushoOption restores.
        Me.OriginalSizeShinkokushoFuhyoYoshikiSelect = New Size( _
                                                            Me.gpbShinkokushoFuhyoYoshikiSelect.Size.Width, _
                                                            Me.gpbShinkokushoFuhyoYoshikiSelect.Size.Height)


        Me.OriginalLocationKeigenTokureiSelect = New Point( _
                                                        Me.gpbKeigenTokureiSelect.Location.X, _
                                                        Me.gpbKeigenTokureiSelect.Location.Y)

    End Sub

    ''' <summary>
    ''' ShowShinkokushoYoshikiOptionによって加えられた変更を初期状態に戻す
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ResetDesignShinkokushoOption()

        Me.gpbShinkokushoFuhyoYoshikiSelect.Size = New Size( _
                                                            Me.OriginalSizeShinkokushoFuhyoYoshikiSelect.Width, _
                                                            Me.OriginalSizeShinkokushoFuhyoYoshikiSelect.Height)

        Me.gpbKeigenTokureiSelect.Location = New Point( _
                                             Me.OriginalLocationKeigenTokureiSelect.X, _
                                             Me.OriginalLocationKeigenTokureiSelect.Y)


    End Sub


    ''' <summary>
    ''' 消費税申告書様式区分に応じて付表様式区分のパネルを表示する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ShowFuhyoYoshikiPanel(ByVal shinkokushoYoshikiKubun As String)

        'パネルを表示
        Me.pnlFuhyoYoshiki.Visible = True

        ' Only keys "1", "2", "3" and "5" are handled, and any other key throws.
        ' ShowShinkokushoYoshikiOption calls this only from those four branches.
        Select Case shinkokushoYoshikiKubun
            Case "1" '平成26年4月改正様式
                If IsKaniKazeiKomonsaki() Then
                    Me.optFuhyoYoshikiKbn0.Text = "消費税申告書(簡易課税用)､付表5"
                    Me.optFuhyoYoshikiKbn1.Text = "消費税申告書(簡易課税用)､付表4､付表5-(2)"
                Else
                    Me.optFuhyoYoshikiKbn0.Text = "消費税申告書(一般用)､付表2"
                    Me.optFuhyoYoshikiKbn1.Text = "消費税申告書(一般用)､付表1､付表2-(2)"
                End If
                Me.lblFuhyoYoshiki1.Text = "（平成26年4月1日以後に終了する課税期間で、経過措置対象課税資産の譲渡等を含まない場合に使用）"
                Me.lblFuhyoYoshiki2.Text = "（平成26年4月1日以後に終了する課税期間で、経過措置対象課税資産の譲渡等を含む場合に使用）"
                ' VB Case blocks never fall through, so the other branches behave the same without
                ' Exit Select.
                Exit Select

            Case "2" '平成27年4月改正様式
                If IsKaniKazeiKomonsaki() Then
                    Me.optFuhyoYoshikiKbn0.Text = "消費税申告書(簡易課税用)､付表5"
                    Me.optFuhyoYoshikiKbn1.Text = "消費税申告書(簡易課税用)､付表4､付表5-(2)"
                Else
                    Me.optFuhyoYoshikiKbn0.Text = "消費税申告書(一般用)､付表2"
                    Me.optFuhyoYoshikiKbn1.Text = "消費税申告書(一般用)､付表1､付表2-(2)"
                End If
                Me.lblFuhyoYoshiki1.Text = "（平成27年4月1日以後に開始する課税期間で、経過措置対象課税資産の譲渡等を含まない場合に使用）"
                Me.lblFuhyoYoshiki2.Text = "（平成27年4月1日以後に開始する課税期間で、経過措置対象課税資産の譲渡等を含む場合に使用）"
            Case "3" '平成27年10月改正様式
                ' For style "3", the usage labels also depend on IsKaniKazeiKomonsaki; for "1",
                ' "2" and "5", only the option texts depend on it.
                If IsKaniKazeiKomonsaki() Then
                    Me.optFuhyoYoshikiKbn0.Text = "消費税申告書(簡易課税用)､付表5"
                    Me.optFuhyoYoshikiKbn1.Text = "消費税申告書(簡易課税用)､付表4､付表5-(2)"
                    Me.lblFuhyoYoshiki1.Text = "（平成28年1月1日以後に開始する課税期間で、経過措置対象課税資産の譲渡等を含まない場合に使用）"
                    Me.lblFuhyoYoshiki2.Text = "（平成28年1月1日以後に開始する課税期間で、経過措置対象課税資産の譲渡等を含む場合に使用）"
                Else
                    Me.optFuhyoYoshikiKbn0.Text = "消費税申告書(一般用)､付表2、特定課税仕入れがある場合の課税標準額等の内訳書"
                    Me.optFuhyoYoshikiKbn1.Text = "消費税申告書(一般用)､付表1､付表2-(2)、特定課税仕入れがある場合の課税標準額等の内訳書"
                    Me.lblFuhyoYoshiki1.Text = "（平成27年10月1日以後に終了する課税期間で、経過措置対象課税資産の譲渡等を含まない場合に使用）"
                    Me.lblFuhyoYoshiki2.Text = "（平成27年10月1日以後に終了する課税期間で、経過措置対象課税資産の譲渡等を含む場合に使用）"

                End If
            Case "5" '令和2年4月改正様式
                If IsKaniKazeiKomonsaki() Then
                    Me.optFuhyoYoshikiKbn0.Text = "消費税申告書（簡易課税用）第1表･第2表、付表4-3、5-3"
                    Me.optFuhyoYoshikiKbn1.Text = "消費税申告書（簡易課税用）第1表･第2表、付表4-1、4-2、5-1、5-2"
                Else
                    Me.optFuhyoYoshikiKbn0.Text = "消費税申告書（一般用）第1表･第2表、付表1-3、2-3"
                    Me.optFuhyoYoshikiKbn1.Text = "消費税申告書（一般用）第1表･第2表、付表1-1、1-2、2-1、2-2"
                End If
                Me.lblFuhyoYoshiki1.Text = "（令和2年4月1日以後に終了する課税期間で、経過措置対象課税資産の譲渡等を含まない場合に使用）"
                Me.lblFuhyoYoshiki2.Text = "（令和2年4月1日以後に終了する課税期間で、経過措置対象課税資産の譲渡等を含む場合に使用）"
            Case Else
                ' Reaches the combo handler's catch through ShowShinkokushoYoshikiOption, which
                ' shows the error and leaves the form open.
                Throw New ApplicationException("想定外の申告書様式区分で本メソッドが呼び出されました。")

        End Select

    End Sub


End Class
