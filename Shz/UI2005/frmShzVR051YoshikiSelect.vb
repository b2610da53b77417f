#Region "コメント"
'*************************************************************************************************
'   機能      ： 帳票様式選択　コントロールイベント
'   備考      ： 消費税申告書及び付表の様式選択を行う
'*************************************************************************************************
#End Region
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005

''' <summary>
''' Screen for choosing the return and schedule layouts per client and period. It locks the record
''' on load, and on closing it validates, saves, converts stored data and then releases the lock.
''' </summary>
Public Class frmShzVR051YoshikiSelect
    Inherits frmShzFormBase

#Region "変数"

    ''' <summary>
    ''' Help topic opened inside SHZ2005.chm by the link handler. The folder holding the chm comes
    ''' from PathInfo.GetHelpChmPath(False).
    ''' </summary>
    Private Const MyHelpFileName As String = "VR051YoshikiSelectShinkokusho.htm"
    '画面データ（DBのまま）　※閉じる時に必要
    Private Property MyData As ShzVR051YoshikiSelectResultData = Nothing
    '別事業所完結時用の申告書作成単位基本情報　※閉じる時に必要
    Private Property BackupShzBaseData As ShzBaseData = Nothing
    'フォームロード例外時の終了処理に使用するフラグ
    Private _IsFormOpenException As Boolean
    '排他を掛けられたかどうか
    Private _HasExclusion As Boolean
    '排他制御情報
    Private m_exParam As ExclusionResultData.ExclusionParameters
    '申告書及び付表様式選択グループの初期サイズ
    Private _OriginalSizeShinkokushoFuhyoYoshikiSelect As Size
    '軽減税率グループボックスの初期位置
    Private _OriginalLocationKeigenTokureiSelect As Point
    '付表様式パネルの初期ロケーション
    Private _OriginalLocationpnlFuhyoYoshiki As Point
#End Region

#Region "プロパティ"

    ''' <summary>
    ''' 申告書作成単位区分プロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property KazeiKubun As String
        Get
            ' Read from the first client-info row. "1" counts as simplified tax and "0" or "2" as
            ' general tax. Any other value makes both of the checks below return False.
            Return CType(MyData, ShzYoshikiSelectBaseResultData).ShzKomonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn
        End Get
    End Property

    ''' <summary>
    ''' フォームロード中に例外が発生したかどうかプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Property IsFormOpenException As Boolean
        Get
            ' Set to True only in MyLoad's catch block. MyClosing reads it to skip validation and
            ' saving for a form whose load did not finish.
            Return Me._IsFormOpenException
        End Get
        Set(ByVal value As Boolean)
            Me._IsFormOpenException = value
        End Set
    End Property
    ''' <summary>
    ''' 排他を掛けられたかどうかプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Property HasExclusion As Boolean
        Get
            ' True only between a successful RegistExclusion and the next ReleaseExclusion.
            ' MyClosing uses it to decide whether to validate and save, and whether a release is
            ' owed.
            Return Me._HasExclusion
        End Get
        Set(ByVal value As Boolean)
            Me._HasExclusion = value
        End Set
    End Property

    ''' <summary>
    ''' 排他キー情報作成
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property MyExclusionParameter As ExclusionResultData.ExclusionParameters
        Get
            ' Built once. An empty DetailesFuncID means it has not been built yet. The same GUID
            ' and keys are reused for the register, the check and the release, so the release
            ' matches the lock taken on load.
            If String.IsNullOrEmpty(Me.m_exParam.DetailesFuncID) = True Then
                ' Each form instance gets a fresh GUID. Because the parameters are cached after
                ' the first build, this same GUID identifies the form's lock in the register, the
                ' check and the release.
                Me.m_exParam.ExclusionGuid = Guid.NewGuid().ToString()
                Me.m_exParam.JimushoID = Me.UserContext.JimushoID
                Me.m_exParam.UserID = Me.UserContext.User.UserID
                Me.m_exParam.NaibuID = Me.UserContext.Komonsaki.NaibuID
                Me.m_exParam.FromNendo = Me.UserContext.Komonsaki.FromBasicJigyoNendo
                Me.m_exParam.ToNendo = Me.UserContext.Komonsaki.ToBasicJigyoNendo
                Me.m_exParam.SystemFromNendo = Me.UserContext.Komonsaki.FromJigyoNendo
                Me.m_exParam.SystemToNendo = Me.UserContext.Komonsaki.ToJigyoNendo
                Me.m_exParam.SubSystemID = Me.UserContext.SubSystemID
                ' DetailesFuncID is written last and doubles as the "already built" marker. If any
                ' UserContext read above throws, the marker stays empty and the next access
                ' rebuilds every field.
                Me.m_exParam.DetailesFuncID = "ShzF"
            End If
            ' Later calls skip the If block and return the parameters built on the first call,
            ' even if the UserContext values have changed since then.
            Return Me.m_exParam
        End Get
    End Property

    ''' <summary>
    ''' 申告書及び付表様式選択グループの初期サイズを保持するプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Property OriginalSizeShinkokushoFuhyoYoshikiSelect As Size
        Get
            ' Written once by BackupDesionShinkokushoOption and read by
            ' ResetDesignShinkokushoOption. The reset puts the group back to this size before each
            ' layout pass grows it.
            Return Me._OriginalSizeShinkokushoFuhyoYoshikiSelect
        End Get
        Set(ByVal value As Size)
            Me._OriginalSizeShinkokushoFuhyoYoshikiSelect = value
        End Set
    End Property
    ''' <summary>
    ''' 軽減税率グループボックスの初期位置を保持するプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Property OriginalLocationKeigenTokureiSelect As Point
        Get
            ' Restored before each layout pass, so moving the special-calculation group down for
            ' layouts "5" and "6" does not pile up when the user selects a layout again.
            Return Me._OriginalLocationKeigenTokureiSelect
        End Get
        Set(ByVal value As Point)
            Me._OriginalLocationKeigenTokureiSelect = value
        End Set
    End Property

    ''' <summary>
    ''' 付表様式パネルの初期ロケーション
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Property OriginalLocationpnlFuhyoYoshiki As Point
        Get
            ' Starting position of the attached-schedule panel. Layout "6" moves the panel below
            ' the 20% panel, and the reset puts it back here first.
            Return Me._OriginalLocationpnlFuhyoYoshiki
        End Get
        Set(ByVal value As Point)
            Me._OriginalLocationpnlFuhyoYoshiki = value
        End Set
    End Property

#End Region

#Region "イベント"

    ''' <summary>
    ''' ロード処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MyLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The order matters. The lock is taken before any data is read. InitializeForm records
        ' control sizes before any layout code changes them. GetDBData must fill MyData and the
        ' backup before ShowFormData reads both.
        Try

            '排他を掛ける
            If Me.RegistExclusion() = False Then
                ' HasExclusion is still False here, so the closing handler skips validation and
                ' saving and owes no release when this form closes.
                Me.CloseMe()
                Exit Sub
            End If

            '画面の初期化(表示されている時点で呼ばれたくないので、ロードで行う)
            Me.InitializeForm()

            'サーバーデータの取得
            Me.GetDBData()

            '画面表示
            Me.ShowFormData()

            '軽減税率選択項目の表示・非表示制御
            SetVisibleEnableKeigenTokureiSelect()

            'フォーカスセット
            Me.SelectNextControl(Me.cboShinkokushoYoshikiKbn, True, True, True, True)

        Catch ex As Exception
            '何かあればロードで終了処理を行いたいため、フラグをセットする
            Me.IsFormOpenException = True
            '例外発生時に何が起こったかわからないまま画面が閉じないよう、先にキャッチして終わらせる
            UIUtil.ShowErrorMessage("画面をロードする時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            ' The flag is set before this call so the closing handler skips validation and saving.
            ' Its Finally block still releases the lock if RegistExclusion had succeeded before
            ' the exception.
            Me.CloseMe()
        End Try
    End Sub


    ''' <summary>
    ''' 終了処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MyClosing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Validation, saving and conversion all happen here, so the confirm button and F12 both
        ' reach them through Close. A cancelled close keeps both the lock and the loaded data.
        Try
            '----------------------------------------------------------------------------------------------------
            'ロード中に例外が発生した場合は、終了処理をしない
            If Me.IsFormOpenException = True Then
                ' Exit Sub inside a Try still runs the Finally block, so the lock release and the
                ' disposal below happen even though saving is skipped.
                Exit Sub
            End If
            '----------------------------------------------------------------------------------------------------
            '排他を掛けていない場合は、終了処理をしない
            If Me.HasExclusion = False Then
                ' Without a lock nothing is validated or saved. The Finally block below still runs
                ' and disposes the data.
                Exit Sub
            End If
            '----------------------------------------------------------------------------------------------------
            'チェックエラーがあれば、キャンセルする
            If Me.ValidateForm() = False Then
                ' Setting Cancel keeps the form open. The Finally block then skips the release and
                ' the disposal, so the user can correct the choices and close again while still
                ' holding the lock.
                e.Cancel = True
                ' Exit Try jumps straight to the Finally block, past the save.
                Exit Try
            End If
            '----------------------------------------------------------------------------------------------------
            Me.SaveDataSet()
            ' SaveDataSet must run first. It copies the control values into MyData, which
            ' SaveDBData then writes and compares with the backup row.
            Me.SaveDBData()
            '----------------------------------------------------------------------------------------------------

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            ' A failure in validation, writing or conversion also cancels the close. The lock is
            ' kept, so the user can try again.
            e.Cancel = True
        Finally
            ' Reached after the early exits too. Only a cancelled close skips the release and the
            ' disposal.
            If e.Cancel = False Then
                '排他解除
                If (Me.HasExclusion = True) Then
                    ' HasExclusion is checked again because the early exits above also arrive
                    ' here, some of them with no lock taken.
                    Me.ReleaseExclusion()
                End If

                If Me.MyData IsNot Nothing Then
                    ' Both data sets are disposed and cleared only when the form really closes.
                    ' After a cancelled close they are still needed for the next attempt.
                    Me.MyData.Dispose()
                    Me.MyData = Nothing
                End If
                If Me.BackupShzBaseData IsNot Nothing Then
                    Me.BackupShzBaseData.Dispose()
                    Me.BackupShzBaseData = Nothing
                End If
            End If
        End Try
    End Sub

    ''' <summary>
    ''' 消費税申告書様式区分変更時の制御処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>令和5年12月分用に改修</remarks>
    Private Sub cboShinkokushoYoshikiKbn_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboShinkokushoYoshikiKbn.SelectedIndexChanged
        Try
            ' This handler also runs when ShowFormData assigns SelectedIndex during load, so
            ' GetDBData must already have filled BackupShzBaseData by then.
            Dim shinkokushoYoshikiKubun As String = Me.GetSelectedShinkokushoYosikiKubunValue()
            'オプション表示選択
            Me.ShowShinkokushoYoshikiOption(shinkokushoYoshikiKubun)
            '保存済みの様式が令和5年10月改正様式で、他の様式に変更した時は２割特例の選択を保存値に戻す
            With BackupShzBaseData.T_ShzBase(0)
                ' The saved layout and the saved 20% flag are both read from the copy taken at
                ' load, not from MyData.
                Dim backupYosiki As String = .ShinkokushoYoshikiKbn
                Dim backupNiwariOptShown As Boolean = .NiwaritokureiKbn

                ' This applies only when the saved layout was "6" and the user moves to another
                ' layout. The checkbox is saved even while its panel is hidden, so it goes back to
                ' the stored value. Restoring it can raise CheckedChanged, which also resets the
                ' attached-schedule radios to the saved value.
                If backupYosiki = "6" AndAlso shinkokushoYoshikiKubun <> "6" Then
                    ' Example: the saved layout is "6" with the flag True, and the user switches
                    ' to "5". The checkbox goes back to True even though its panel is now hidden,
                    ' and SaveDataSet stores that value.
                    Me.chkNiwaritokureiKbn.Checked = backupNiwariOptShown
                End If
            End With
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' ２割特例チェックボックスを処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cbochkNiwaritokureiKbn_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkNiwaritokureiKbn.CheckedChanged
        Try
            ' The layout must be run again because, for layout "6", the checkbox decides whether
            ' the attached-schedule panel is enabled and whether the special-calculation group is
            ' shown.
            Dim shinkokushoYoshikiKubun As String = Me.GetSelectedShinkokushoYosikiKubunValue()
            'オプション表示選択
            Me.ShowShinkokushoYoshikiOption(shinkokushoYoshikiKubun)
            '付表様式の選択
            Dim backupFuhyo1 As Boolean = NullReplace.NBool(Me.BackupShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn)
            ' The attached-schedule radios always go back to the saved value, dropping any choice
            ' made on screen before the checkbox changed. NullReplace.NBool turns the saved value
            ' into a flag: False picks option 0, and True picks option 1.
            If backupFuhyo1 = False Then
                Me.optFuhyoYoshikiKbn0.Checked = True
                Me.optFuhyoYoshikiKbn1.Checked = False
            Else
                Me.optFuhyoYoshikiKbn0.Checked = False
                Me.optFuhyoYoshikiKbn1.Checked = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 帳票様式選択方法リンク押下時の制御処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lblShinkokushoYoshikiKbn_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblShinkokushoYoshikiKbn.LinkClicked
        ' The link label is passed as the owner of the help window. Any failure is only reported,
        ' and the form stays as it is.
        Try
            'ヘルプ表示
            HelpController.Instance.ShowHelp(Me.lblShinkokushoYoshikiKbn, IO.Path.Combine(PathInfo.GetHelpChmPath(False), "SHZ2005.chm"), MyHelpFileName)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 確認ボタン押下時の制御処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click
        Try
            ' Closing runs MyClosing, so validation and saving happen here. A failed check keeps
            ' the form open.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' [F10]キー押下時   確認ボタンへフォーカスを移動する。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclJalnorexFunctionControl_F10KeyDown() Handles uclJalnorexFunctionControl.F10KeyDown
        Try
            ' This key only moves focus. Nothing is validated or saved until the button is
            ' actually clicked.
            Me.btnAffirmation.Select()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' [F12]キー押下時   確認ボタンをクリックする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclJalnorexFunctionControl_F12KeyDown() Handles uclJalnorexFunctionControl.F12KeyDown
        Try
            ' Goes through the same validation and save as the confirm button.
            Me.btnAffirmation.PerformClick()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' [SF12]キー押下時   全てのフォームを閉じる
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclJalnorexFunctionControl_SF12KeyDown() Handles uclJalnorexFunctionControl.SF12KeyDown
        Try
            ' Handed to FormController. Any exception is reported here, and this form stays open.
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


#End Region

#Region "その他処理"

    ''' <summary>
    ''' 画面の初期化処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitializeForm()
        '申告書様式オプションの初期処理を行う
        Me.BackupDesionShinkokushoOption()

        ' The designer puts the help link in the tab order, but it is taken out here.
        Me.lblShinkokushoYoshikiKbn.TabStop = False

    End Sub


#Region "DB処理関連"

    ''' <summary>
    ''' DBデータ取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetDBData()
        '帳票様式区分選択データ取得
        Me.MyData = New ShzVR051YoshikiSelectBusinessLogicGW().GetData(Me.UserContext)

        '変更前の申告書作成単位基本情報を保持する
        Me.BackupShzBaseData = New ShzBaseData()
        ' ImportRow copies the row into a separate table. Later edits to MyData do not change the
        ' "before" values used by the validation and the conversion.
        Me.BackupShzBaseData.T_ShzBase.ImportRow(Me.MyData.ShzBase.T_ShzBase(0))
    End Sub

    ''' <summary>
    ''' DB保存処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SaveDBData()
        'DBに書き込む
        Dim gw As New ShzVR051YoshikiSelectBusinessLogicGW()
        ' Written before ConvertData, so the conversion runs against the new choices already
        ' stored.
        gw.SetData(Me.UserContext, Me.MyData)

        '帳票様式区分選択ロジック
        Me.ConvertData()

    End Sub

    ''' <summary>
    ''' 帳票様式区分選択ロジック呼出
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ConvertData()
        '変更前の選択内容
        Dim backupRow As ShzBaseData.T_ShzBaseRow = Me.BackupShzBaseData.T_ShzBase(0)
        ' The "before" values come from the row copied at load, so edits made on screen never
        ' reach them.
        Dim beforeShinkokushoYoshikiKbn As String = backupRow.ShinkokushoYoshikiKbn
        Dim beforeFuhyoYoshikiKbn As String = backupRow.FuhyoYoshikiKbn
        ' The special-purchase flag is passed as "1"/"0" text, while the other flags are passed as
        ' Boolean.
        Dim beforeTokuKazeiShiireKbn As String = If(backupRow.TokuKazeiShiireKbn, "1", "0")
        ' The special-calculation and 20% flags go to the conversion as Boolean, unlike the layout
        ' codes, which are strings.
        Dim beforeKeigenTokurei5_1Kbn As Boolean = backupRow.KeigenTokurei5_1Kbn
        Dim beforeKeigenTokurei5_2Kbn As Boolean = backupRow.KeigenTokurei5_2Kbn
        Dim beforeKeigenTokurei5_3Kbn As Boolean = backupRow.KeigenTokurei5_3Kbn
        Dim beforeNiwaritokureiKbn As Boolean = backupRow.NiwaritokureiKbn

        '変更後の選択内容
        Dim currentRow As ShzBaseData.T_ShzBaseRow = Me.MyData.ShzBase.T_ShzBase(0)
        ' The "after" values are read from MyData after SaveDataSet copied the controls into it
        ' and SetData wrote it.
        Dim afterShinkokushoYoshikiKbn As String = currentRow.ShinkokushoYoshikiKbn
        Dim afterFuhyoYoshikiKbn As String = currentRow.FuhyoYoshikiKbn
        Dim afterTokuKazeiShiireKbn As String = If(currentRow.TokuKazeiShiireKbn, "1", "0")
        Dim afterKeigenTokurei5_1Kbn As Boolean = currentRow.KeigenTokurei5_1Kbn
        Dim afterKeigenTokurei5_2Kbn As Boolean = currentRow.KeigenTokurei5_2Kbn
        Dim afterKeigenTokurei5_3Kbn As Boolean = currentRow.KeigenTokurei5_3Kbn
        Dim afterNiwaritokureiKbn As Boolean = currentRow.NiwaritokureiKbn

        ' Each setting is passed as a before/after pair, together with the tax category. The
        ' arguments must stay in the order ConvertStyleVR051 expects, since nothing here names
        ' them.
        Call New ShzOutputStyleConvertLogicGW().ConvertStyleVR051(Me.UserContext, Me.KazeiKubun, _
            beforeShinkokushoYoshikiKbn, afterShinkokushoYoshikiKbn, _
            beforeFuhyoYoshikiKbn, afterFuhyoYoshikiKbn, _
            beforeTokuKazeiShiireKbn, afterTokuKazeiShiireKbn, _
            beforeKeigenTokurei5_1Kbn, afterKeigenTokurei5_1Kbn, _
            beforeKeigenTokurei5_2Kbn, afterKeigenTokurei5_2Kbn, _
            beforeKeigenTokurei5_3Kbn, afterKeigenTokurei5_3Kbn, _
            beforeNiwaritokureiKbn, afterNiwaritokureiKbn)

        ' Only the local references are cleared. The rows still belong to BackupShzBaseData and
        ' MyData, which MyClosing disposes.
        backupRow = Nothing
        currentRow = Nothing
    End Sub

#End Region

    ''' <summary>
    ''' 画面表示処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ShowFormData()
        ' The row is read through the base result type. Everything in this With block is the row
        ' as stored at load, not what is on screen.
        With CType(Me.MyData, ShzYoshikiSelectBaseResultData).ShzBase.T_ShzBase(0)

            Dim shinkokushoYoshikiKubun As String = .ShinkokushoYoshikiKbn
            ' Taken from the backup, which holds the same stored value at load. The period rules
            ' below may replace it.
            Dim FuhyoYoshikiKbn As String = Me.BackupShzBaseData.T_ShzBase(0).FuhyoYoshikiKbn
            ' Set only by the branches that replace an unavailable saved layout with "4", "5" or
            ' "6". When it is True, all three special-calculation choices start as "not used"
            ' instead of the stored flags.
            Dim messageFlag As Boolean = False

            '申告書様式区分のコンボボックス設定
            Dim shinkokushoYoshikiKbnDictionary As New Dictionary(Of String, String)()

            ' Each key is the stored layout code, and each value is the label shown in the combo
            ' box. The labels name the revision each code follows, newest first.
            shinkokushoYoshikiKbnDictionary.Add("6", "令和5年10月改正様式")
            shinkokushoYoshikiKbnDictionary.Add("5", "令和2年4月改正様式")
            shinkokushoYoshikiKbnDictionary.Add("4", "令和元年10月改正様式")
            shinkokushoYoshikiKbnDictionary.Add("3", "平成27年10月改正様式")
            shinkokushoYoshikiKbnDictionary.Add("2", "平成27年4月改正様式")
            shinkokushoYoshikiKbnDictionary.Add("1", "平成26年4月改正様式")
            shinkokushoYoshikiKbnDictionary.Add("0", "平成9年4月改正様式")

            ' The items are rebuilt from the dictionary. Each ComboItem carries the code as its
            ' Value, which FindStringExact searches further down.
            Me.cboShinkokushoYoshikiKbn.Items.Clear()
            For Each key As String In shinkokushoYoshikiKbnDictionary.Keys
                Me.cboShinkokushoYoshikiKbn.Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, shinkokushoYoshikiKbnDictionary(key), String.Empty, key))
            Next

            '課税期間により選択できない様式の一覧（選択できる様式を除外していく）
            Dim hiddenShinkokushoYosikiKubunList As New List(Of String)
            ' The list starts with every layout code. Each period branch removes the codes it
            ' allows, so whatever is left gets hidden.
            hiddenShinkokushoYosikiKubunList.AddRange(shinkokushoYoshikiKbnDictionary.Keys)

            ' The branches below are tested in order on these start and end dates, and only the
            ' first one that matches applies.
            Dim targetFromShinkokuYoshiki As Date = Me.UserContext.Komonsaki.FromJigyoNendo
            Dim targetToShinkokuYoshiki As Date = Me.UserContext.Komonsaki.ToJigyoNendo
            '課税期間によるチェック
            If targetToShinkokuYoshiki <= DateValue("2014/03/31") Then
                '平成26年3月31日以前終了
                hiddenShinkokushoYosikiKubunList.Remove("0")
                ' For periods ending by 2014/03/31 only "0" is offered, and the attached-schedule
                ' value is set to "1" even when the saved layout is valid.
                FuhyoYoshikiKbn = "1"
                '選択できない様式が保存されている場合は初期値にする
                If hiddenShinkokushoYosikiKubunList.Contains(shinkokushoYoshikiKubun) Then
                    ' Example: for a period from 2013/04/01 to 2014/03/31 with saved layout "3",
                    ' "3" is still in the hidden list, so the layout becomes "0".
                    shinkokushoYoshikiKubun = "0"
                End If
            ElseIf targetFromShinkokuYoshiki <= DateValue("2014/03/31") AndAlso DateValue("2014/04/01") <= targetToShinkokuYoshiki Then
                '平成26年4月1日跨ぎ
                hiddenShinkokushoYosikiKubunList.RemoveAll(Function(kbn) (New String() {"1", "0"}).Contains(kbn))
                ' Example: a period from 2013/10/01 to 2014/09/30 offers "0" and "1". A saved "3"
                ' becomes "1", and in this branch the attached-schedule value keeps its saved
                ' value.
                If hiddenShinkokushoYosikiKubunList.Contains(shinkokushoYoshikiKubun) Then
                    shinkokushoYoshikiKubun = "1"
                End If
            ElseIf DateValue("2014/04/01") <= targetFromShinkokuYoshiki AndAlso targetToShinkokuYoshiki <= DateValue("2015/03/31") Then
                '平成26年4月1日以後開始　平成27年3月31日以前終了
                hiddenShinkokushoYosikiKubunList.Remove("1")
                ' Periods wholly inside 2014/04/01 to 2015/03/31 offer only "1". Any other saved
                ' layout becomes "1", and the attached-schedule value becomes "1".
                If hiddenShinkokushoYosikiKubunList.Contains(shinkokushoYoshikiKubun) Then
                    shinkokushoYoshikiKubun = "1"
                    FuhyoYoshikiKbn = "1"
                End If
            ElseIf targetFromShinkokuYoshiki <= DateValue("2019/09/30") AndAlso DateValue("2019/10/01") <= targetToShinkokuYoshiki AndAlso targetToShinkokuYoshiki <= DateValue("2020/03/31") Then
                '令和元年9月30日以前開始　令和元年10月1日～令和2年3月31日終了
                hiddenShinkokushoYosikiKubunList.RemoveAll(Function(kbn) (New String() {"4", "3"}).Contains(kbn))

                ' Example: a period from 2019/04/01 to 2020/03/31 offers "3" and "4". A saved "5"
                ' becomes "4" and raises messageFlag.
                If hiddenShinkokushoYosikiKubunList.Contains(shinkokushoYoshikiKubun) Then
                    shinkokushoYoshikiKubun = "4"
                    FuhyoYoshikiKbn = "1"
                    messageFlag = True
                End If

            ElseIf targetFromShinkokuYoshiki <= DateValue("2019/09/30") AndAlso DateValue("2020/04/01") <= targetToShinkokuYoshiki Then
                '令和元年9月30日以前開始　令和2年4月1日以後終了
                hiddenShinkokushoYosikiKubunList.RemoveAll(Function(kbn) (New String() {"5", "4", "3"}).Contains(kbn))

                ' Example: a period from 2019/07/01 to 2020/06/30 offers "3", "4" and "5". A saved
                ' "6" or any older code becomes "5".
                If hiddenShinkokushoYosikiKubunList.Contains(shinkokushoYoshikiKubun) Then
                    shinkokushoYoshikiKubun = "5"
                    FuhyoYoshikiKbn = "1"
                    messageFlag = True
                End If

            ElseIf DateValue("2019/10/01") <= targetFromShinkokuYoshiki Then

                '令和元年10月1日以後開始の場合は、課税期間の終了日により選択できる様式を決める
                If DateValue("2019/10/01") <= targetToShinkokuYoshiki AndAlso targetToShinkokuYoshiki <= DateValue("2020/03/31") Then
                    '令和2年3月31日以前終了
                    hiddenShinkokushoYosikiKubunList.Remove("4")
                    ' Periods from 2019/10/01 that end by 2020/03/31 always get "4", even when a
                    ' valid value was saved, and messageFlag stays False.
                    shinkokushoYoshikiKubun = "4"
                    FuhyoYoshikiKbn = "1"
                ElseIf DateValue("2020/04/01") <= targetToShinkokuYoshiki AndAlso targetToShinkokuYoshiki <= DateValue("2022/03/31") Then
                    '令和2年4月1日～令和4年3月31日終了
                    hiddenShinkokushoYosikiKubunList.RemoveAll(Function(kbn) (New String() {"5", "4"}).Contains(kbn))
                    ' Example: a period from 2020/04/01 to 2021/03/31 offers "4" and "5". A saved
                    ' "6" becomes "5" and raises messageFlag.
                    If hiddenShinkokushoYosikiKubunList.Contains(shinkokushoYoshikiKubun) Then
                        shinkokushoYoshikiKubun = "5"
                        FuhyoYoshikiKbn = "1"
                        messageFlag = True
                    End If
                ElseIf DateValue("2022/04/01") <= targetToShinkokuYoshiki AndAlso targetToShinkokuYoshiki <= DateValue("2023/09/30") Then
                    '令和4年4月1日～令和5年9月30日終了
                    hiddenShinkokushoYosikiKubunList.Remove("5")
                    ' Periods ending from 2022/04/01 to 2023/09/30 offer only "5". Any other saved
                    ' code becomes "5".
                    If hiddenShinkokushoYosikiKubunList.Contains(shinkokushoYoshikiKubun) Then
                        shinkokushoYoshikiKubun = "5"
                        FuhyoYoshikiKbn = "1"
                        messageFlag = True
                    End If
                ElseIf DateValue("2023/10/01") <= targetToShinkokuYoshiki AndAlso targetToShinkokuYoshiki <= DateValue("2024/09/30") Then
                    '令和5年10月1日～令和6年9月30日終了
                    hiddenShinkokushoYosikiKubunList.RemoveAll(Function(kbn) (New String() {"6", "5"}).Contains(kbn))
                    ' Example: a period from 2023/04/01 to 2024/03/31 offers "5" and "6". A saved
                    ' "4" becomes "6" and raises messageFlag.
                    If hiddenShinkokushoYosikiKubunList.Contains(shinkokushoYoshikiKubun) Then
                        shinkokushoYoshikiKubun = "6"
                        FuhyoYoshikiKbn = "1"
                        messageFlag = True
                    End If
                ElseIf DateValue("2024/10/01") <= targetToShinkokuYoshiki Then
                    '令和6年10月1日以後終了
                    hiddenShinkokushoYosikiKubunList.RemoveAll(Function(kbn) (New String() {"6"}).Contains(kbn))
                    ' Periods ending on or after 2024/10/01 offer only "6". Any other saved code
                    ' becomes "6".
                    If hiddenShinkokushoYosikiKubunList.Contains(shinkokushoYoshikiKubun) Then
                        shinkokushoYoshikiKubun = "6"
                        FuhyoYoshikiKbn = "1"
                        messageFlag = True
                    End If
                End If
            Else
                '選択できない様式が保存されている場合の初期値
                Dim defaultShinkokushoYoshikiKubun As String = shinkokushoYoshikiKubun
                '課税区分により選択できる様式を変更する。
                If Me.IsIppanKazeiKomonsaki() Then
                    '一般課税
                    Select Case targetFromShinkokuYoshiki
                        ' The Else branch is reached only by periods that start on or after
                        ' 2014/04/01 and end between 2015/04/01 and 2019/09/30. The Case picks by
                        ' start date, and the end-date test inside decides how many older codes
                        ' stay visible. Example under general tax: 2015/01/01 to 2015/12/31 keeps
                        ' "1", "2" and "3", and a saved "0" falls back to "1".
                        Case Is <= DateValue("2015/03/31")
                            '平成27年3月31日以前開始
                            If DateValue("2015/04/01") <= targetToShinkokuYoshiki AndAlso targetToShinkokuYoshiki <= DateValue("2015/09/30") Then
                                '平成27年4月1日～9月30日終了
                                hiddenShinkokushoYosikiKubunList.RemoveAll(Function(kbn) (New String() {"2", "1"}).Contains(kbn))
                            ElseIf DateValue("2015/10/01") <= targetToShinkokuYoshiki Then
                                '平成27年10月1日以後終了
                                hiddenShinkokushoYosikiKubunList.RemoveAll(Function(kbn) (New String() {"3", "2", "1"}).Contains(kbn))
                            End If
                            defaultShinkokushoYoshikiKubun = "1"
                        ' A Case range includes both of its end dates. Example: 2015/06/01 to
                        ' 2016/05/31 keeps "2" and "3", with "2" as the fallback.
                        Case DateValue("2015/04/01") To DateValue("2015/09/30")
                            '平成27年4月1日～9月30日開始
                            If targetToShinkokuYoshiki <= DateValue("2015/09/30") Then
                                '平成27年9月30日以前終了
                                hiddenShinkokushoYosikiKubunList.Remove("2")
                            ElseIf DateValue("2015/10/01") <= targetToShinkokuYoshiki Then
                                '平成27年10月1日以後終了
                                hiddenShinkokushoYosikiKubunList.RemoveAll(Function(kbn) (New String() {"3", "2"}).Contains(kbn))
                            End If
                            defaultShinkokushoYoshikiKubun = "2"
                        ' Periods starting on or after 2015/10/01 leave only "3" selectable.
                        Case Is >= DateValue("2015/10/01")
                            '平成27年10月1日以後開始
                            hiddenShinkokushoYosikiKubunList.Remove("3")
                            defaultShinkokushoYoshikiKubun = "3"
                    End Select
                ElseIf Me.IsKaniKazeiKomonsaki Then
                    '簡易課税
                    Select Case targetFromShinkokuYoshiki
                        ' Simplified tax uses 2015/12/31 and 2016/01/01 as its boundaries instead
                        ' of the general-tax dates. Example: 2015/01/01 to 2015/12/31 keeps only
                        ' "1" and "2", so a saved "3" falls back to "1".
                        Case Is <= DateValue("2015/03/31")
                            '平成27年3月31日以前開始
                            If DateValue("2015/04/01") <= targetToShinkokuYoshiki AndAlso targetToShinkokuYoshiki <= DateValue("2015/12/31") Then
                                '平成27年4月1日～12月31日終了
                                hiddenShinkokushoYosikiKubunList.RemoveAll(Function(kbn) (New String() {"2", "1"}).Contains(kbn))
                            ElseIf DateValue("2016/01/01") <= targetToShinkokuYoshiki Then
                                '平成28年1月1日以後終了
                                hiddenShinkokushoYosikiKubunList.RemoveAll(Function(kbn) (New String() {"3", "2", "1"}).Contains(kbn))
                            End If
                            defaultShinkokushoYoshikiKubun = "1"
                        Case DateValue("2015/04/01") To DateValue("2015/12/31")
                            '平成27年4月1日～12月31日開始
                            If targetToShinkokuYoshiki <= DateValue("2015/12/31") Then
                                '平成27年12月31日以前終了
                                hiddenShinkokushoYosikiKubunList.Remove("2")
                            ElseIf DateValue("2016/01/01") <= targetToShinkokuYoshiki Then
                                '平成28年1月1日以後終了
                                hiddenShinkokushoYosikiKubunList.RemoveAll(Function(kbn) (New String() {"3", "2"}).Contains(kbn))
                            End If
                            defaultShinkokushoYoshikiKubun = "2"
                        ' Simplified-tax periods starting on or after 2016/01/01 leave only "3"
                        ' selectable.
                        Case Is >= DateValue("2016/01/01")
                            '平成28年1月1日以後開始
                            hiddenShinkokushoYosikiKubunList.Remove("3")
                            defaultShinkokushoYoshikiKubun = "3"
                    End Select
                End If
                ' If the tax category is neither general nor simplified, nothing is removed and
                ' every code stays hidden. The fallback is then the saved code itself, so the
                ' layout is unchanged, but the attached-schedule value still becomes "1".
                If hiddenShinkokushoYosikiKubunList.Contains(shinkokushoYoshikiKubun) Then
                    shinkokushoYoshikiKubun = defaultShinkokushoYoshikiKubun
                    FuhyoYoshikiKbn = "1"
                End If
            End If

            '選択できない様式を非表示にする
            For i As Integer = 0 To Me.cboShinkokushoYoshikiKbn.Items.Count - 1
                Dim val As String = Me.cboShinkokushoYoshikiKbn.Items(i).Value.ToString
                If hiddenShinkokushoYosikiKubunList.Contains(val) = True Then
                    ' Items are hidden rather than removed, so the item count and positions stay
                    ' as they were built from the dictionary.
                    Me.cboShinkokushoYoshikiKbn.Items(i).Visible = False
                End If
            Next

            ' Assigning SelectedIndex raises SelectedIndexChanged, which runs the option layout.
            ' The Enabled checks further down rely on that layout having run.
            Me.cboShinkokushoYoshikiKbn.SelectedIndex = Me.cboShinkokushoYoshikiKbn.FindStringExact(shinkokushoYoshikiKubun, -1, GrapeCity.Win.Input.TargetMember.Value)

            '２割特例使用区分
            If .NiwaritokureiKbn = True Then
                ' The checkbox is set before the attached-schedule radios on purpose. A change
                ' here raises CheckedChanged, which resets those radios to the saved value.
                ' Setting the radios next lets the period-adjusted value win.
                Me.chkNiwaritokureiKbn.Checked = True
            Else
                Me.chkNiwaritokureiKbn.Checked = False
            End If

            '付表様式
            If "1".Equals(FuhyoYoshikiKbn) = True Then
                ' FuhyoYoshikiKbn may differ from the stored value when the period rules replaced
                ' the layout. Only "1" selects option 1.
                Me.optFuhyoYoshikiKbn1.Checked = True
            Else
                Me.optFuhyoYoshikiKbn0.Checked = True
            End If

            '中小事業者の税額計算の特例
            If messageFlag = True Then
                ' A layout replaced because of the period does not carry over its old
                ' special-calculation choices.
                Me.optKeigenTokurei5_1kbn0.Checked = True    '使用無
                Me.optKeigenTokurei5_2Kbn0.Checked = True    '使用無
                Me.optKeigenTokurei5_3Kbn0.Checked = True    '使用無
            Else
                '5_1_課税資産の譲渡等の対価の額の計算表（軽減売上割合(10営業日)を使用する課税期間用）
                If .KeigenTokurei5_1Kbn = True Then
                    Me.optKeigenTokurei5_1kbn1.Checked = True
                Else
                    Me.optKeigenTokurei5_1kbn0.Checked = True
                End If
                '簡易課税の場合は5_2、5_3は使用しない
                If IsKaniKazeiKomonsaki() Then
                    ' Under simplified tax, 5_2 and 5_3 always start as "not used", whatever is
                    ' stored.
                    Me.optKeigenTokurei5_2Kbn0.Checked = True '使用無
                    Me.optKeigenTokurei5_3Kbn0.Checked = True '使用無
                Else
                    '5_2_課税資産の譲渡等の対価の額の計算表（小売等軽減仕入割合を使用する課税期間用）
                    If .KeigenTokurei5_2Kbn = True Then
                        Me.optKeigenTokurei5_2Kbn1.Checked = True
                    Else
                        Me.optKeigenTokurei5_2Kbn0.Checked = True
                    End If

                    '5_3_課税仕入れ等の税額の計算表（小売等軽減売上割合を使用する課税期間用）
                    If .KeigenTokurei5_3Kbn = True Then
                        Me.optKeigenTokurei5_3Kbn1.Checked = True
                    Else
                        Me.optKeigenTokurei5_3Kbn0.Checked = True
                    End If
                End If
            End If
            '特定課税仕入れがある場合の課税標準額等の内訳書:選択可能な場合
            If Me.gpbTokuKazeiShiireKbn.Enabled = True Then
                ' Enabled reflects the layout pass run by the SelectedIndex assignment above. When
                ' that pass disabled the group it also forced option 0, so the stored value is not
                ' applied over it.
                If .TokuKazeiShiireKbn = True Then
                    Me.optTokuKazeiShiireKbn1.Checked = True
                Else
                    Me.optTokuKazeiShiireKbn0.Checked = True
                End If
            End If

            '還付申告に関する明細書の様式:選択可能な場合
            If Me.gpbKanpuYoshikiSelect.Enabled = True Then
                If "1".Equals(.KanpuYoshikiKbn) = True Then
                    ' For layouts "1" to "3" the layout pass disabled this group and forced option
                    ' 1. Only layout "0" leaves it enabled, and only then is the stored style
                    ' shown.
                    Me.optKanpuYoshikiKbn1.Checked = True
                Else
                    Me.optKanpuYoshikiKbn0.Checked = True
                End If
            End If

            '申告書及び付表_様式確認メッセージ表示有無
            If .YoshikiMessageKbn = True Then
                ' The confirmation-message setting is applied for every layout and every period.
                Me.optYoshikiMessageKbn1.Checked = True
            Else
                Me.optYoshikiMessageKbn0.Checked = True
            End If
        End With
    End Sub


    ''' <summary>
    ''' Dataset保存処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SaveDataSet()

        ' Every screen value is copied into the row whether or not its group is visible, so a
        ' hidden group saves whatever its radios currently hold.
        With Me.MyData.ShzBase.T_ShzBase(0)
            '画面入力項目をDatasetに保存
            '消費税申告書様式区分
            .ShinkokushoYoshikiKbn = Me.GetSelectedShinkokushoYosikiKubunValue()
            '付表様式区分
            If Me.pnlFuhyoYoshiki.Visible = True Then
                ' When the panel is hidden (layouts "0" and "4", or no selection), "1" is stored
                ' whatever the radios show. When the 20% box has disabled the panel but left it
                ' visible, the radios are still saved.
                If Me.optFuhyoYoshikiKbn1.Checked = True Then
                    .FuhyoYoshikiKbn = "1"
                Else
                    .FuhyoYoshikiKbn = "0"
                End If
            Else
                .FuhyoYoshikiKbn = "1"
            End If
            '２割特例使用区分
            .NiwaritokureiKbn = Me.chkNiwaritokureiKbn.Checked

            '特定課税仕入れがある場合の課税標準額等の内訳書
            If Me.optTokuKazeiShiireKbn1.Checked = True Then
                ' Only option 1 of the special-purchase group is checked here. Whether the group
                ' is enabled does not matter.
                .TokuKazeiShiireKbn = True
            Else
                .TokuKazeiShiireKbn = False
            End If

            '還付申告に関する明細書の様式
            If Me.optKanpuYoshikiKbn1.Checked = True Then
                ' Stored as the string "1" or "0", unlike the Boolean flags around it.
                .KanpuYoshikiKbn = "1"
            Else
                .KanpuYoshikiKbn = "0"
            End If

            '申告書及び付表_様式選択確認メッセージ
            If Me.optYoshikiMessageKbn1.Checked = True Then
                .YoshikiMessageKbn = True
            Else
                .YoshikiMessageKbn = False
            End If

            '中小事業者の税額計算の特例
            If Me.optKeigenTokurei5_1kbn1.Checked = True Then
                ' The three special-calculation flags are saved from their radios even when the
                ' group is hidden. SetVisibleEnableKeigenTokureiSelect resets those radios to "not
                ' used" whenever it hides the group.
                .KeigenTokurei5_1Kbn = True
            Else
                .KeigenTokurei5_1Kbn = False
            End If
            If Me.optKeigenTokurei5_2Kbn1.Checked = True Then
                .KeigenTokurei5_2Kbn = True
            Else
                .KeigenTokurei5_2Kbn = False
            End If
            If Me.optKeigenTokurei5_3Kbn1.Checked = True Then
                .KeigenTokurei5_3Kbn = True
            Else
                .KeigenTokurei5_3Kbn = False
            End If

        End With
    End Sub

    ''' <summary>
    ''' 選択されている申告書様式区分を返す
    ''' </summary>
    ''' <returns>申告書様式区分</returns>
    ''' <remarks></remarks>
    Private Function GetSelectedShinkokushoYosikiKubunValue() As String
        ' The empty string is the "nothing selected" result that callers test against.
        Dim selectedShinkokushoYosikiKubunValue As String = String.Empty

        ' Returns an empty string when nothing is selected. The layout method then hides every
        ' option, and validation skips the special-calculation checks.
        If Me.cboShinkokushoYoshikiKbn.SelectedIndex <> -1 Then
            ' The selected item is cast to a GrapeCity ComboItem, and its Value holds the layout
            ' code that ShowFormData put there.
            selectedShinkokushoYosikiKubunValue = CType(Me.cboShinkokushoYoshikiKbn.SelectedItem, GrapeCity.Win.Input.ComboItem).Value.ToString()
        End If

        Return selectedShinkokushoYosikiKubunValue
    End Function


    ''' <summary>
    ''' 申告書様式区分に対して付表様式オプションを表示する
    ''' </summary>
    ''' <param name="shinkokushoYoshikiKubun">申告書様式区分</param>
    ''' <remarks>
    ''' 令和5年12月分用に改修。
    ''' </remarks>
    Private Sub ShowShinkokushoYoshikiOption(ByVal shinkokushoYoshikiKubun As String)

        '付表様式非表示
        Me.pnlFuhyoYoshiki.Visible = False
        '申告書様式ラベル非表示
        Me.lblShinkokushoYoshiki.Visible = False
        '帳票様式区分注記
        Me.lblYoshikiKbnChuki.Visible = False
        '令和2年4月改正様式の注記非表示
        Me.pnlChukiR02April.Visible = False
        '特定課税仕入れがある場合の課税標準額等の内訳書
        Me.gpbTokuKazeiShiireKbn.Visible = False
        '還付申告に関する明細書
        Me.gpbKanpuYoshikiSelect.Visible = False
        '軽減税率選択グループを非表示にする
        Me.gpbKeigenTokureiSelect.Visible = False
        '旧税率の取引がない場合
        Me.lblKyuzeiritsuTorihikiNashi.Visible = False
        '旧税率の取引がある場合
        Me.lblKyuzeiritsuTorihikiAri.Visible = False
        '２割特例
        Me.pnlNiwaritokureiKbn.Visible = False
        '付表の様式選択エリアを有効にする。
        Me.pnlFuhyoYoshiki.Enabled = True

        '前回変更したサイズ及び位置を初期化する
        Me.ResetDesignShinkokushoOption()

        ' Every option is hidden and the sizes are reset first, so each case turns on only what
        ' its layout needs. An empty code matches no case and leaves everything hidden.
        Select Case shinkokushoYoshikiKubun
            ' Only layout "0" shows the layout label and lets the user choose the refund statement
            ' style. It shows no attached-schedule panel.
            Case "0"
                '申告書様式ラベル表示
                Me.lblShinkokushoYoshiki.Visible = True
                '特定課税仕入れがある場合の課税標準額等の内訳書
                Me.gpbTokuKazeiShiireKbn.Visible = True
                ' Layouts "0" to "2", and "3" outside general tax, disable the special-purchase
                ' choice and force it to "not used".
                Me.gpbTokuKazeiShiireKbn.Enabled = False
                ' Forcing option 0 makes SaveDataSet store False for the special-purchase
                ' statement under this layout.
                Me.optTokuKazeiShiireKbn0.Checked = True
                '還付申告に関する明細書
                Me.gpbKanpuYoshikiSelect.Visible = True
                ' Enabled must be set back explicitly, because an earlier pass for another layout
                ' may have disabled the group.
                Me.gpbKanpuYoshikiSelect.Enabled = True
            Case "1"
                '特定課税仕入れがある場合の課税標準額等の内訳書
                Me.gpbTokuKazeiShiireKbn.Visible = True
                Me.gpbTokuKazeiShiireKbn.Enabled = False
                Me.optTokuKazeiShiireKbn0.Checked = True
                '還付申告に関する明細書（新様式固定）
                Me.gpbKanpuYoshikiSelect.Visible = True
                ' Layouts "1" to "3" fix the refund statement to the new style. Only layout "0"
                ' lets the user choose it.
                Me.gpbKanpuYoshikiSelect.Enabled = False
                ' Keeps the stored refund style at "1" for this layout.
                Me.optKanpuYoshikiKbn1.Checked = True
                '付表の様式選択エリアを表示する。
                Me.ShowFuhyoYoshikiPanel(shinkokushoYoshikiKubun)
            Case "2"

                ' Under this layout the note is shown for every category except simplified tax
                ' ("1").
                If Not Me.IsKaniKazeiKomonsaki() Then
                    '簡易課税の場合は、注記を表示しない。
                    Me.lblYoshikiKbnChuki.Visible = True
                End If

                '特定課税仕入れがある場合の課税標準額等の内訳書
                Me.gpbTokuKazeiShiireKbn.Visible = True
                Me.gpbTokuKazeiShiireKbn.Enabled = False
                Me.optTokuKazeiShiireKbn0.Checked = True
                '還付申告に関する明細書（新様式固定）
                Me.gpbKanpuYoshikiSelect.Visible = True
                Me.gpbKanpuYoshikiSelect.Enabled = False
                Me.optKanpuYoshikiKbn1.Checked = True
                '付表の様式選択エリアを表示する。
                Me.ShowFuhyoYoshikiPanel(shinkokushoYoshikiKubun)
            Case "3"
                '特定課税仕入れがある場合の課税標準額等の内訳書
                Me.gpbTokuKazeiShiireKbn.Visible = True
                ' Only general tax ("0" or "2") enables the special-purchase choice for layout
                ' "3". The radio is then left at its current value.
                If Me.IsIppanKazeiKomonsaki = True Then
                    Me.gpbTokuKazeiShiireKbn.Enabled = True
                Else
                    Me.gpbTokuKazeiShiireKbn.Enabled = False
                    Me.optTokuKazeiShiireKbn0.Checked = True
                End If
                '還付申告に関する明細書（新様式固定）
                Me.gpbKanpuYoshikiSelect.Visible = True
                Me.gpbKanpuYoshikiSelect.Enabled = False
                Me.optKanpuYoshikiKbn1.Checked = True
                '付表の様式選択エリアを表示する。
                Me.ShowFuhyoYoshikiPanel(shinkokushoYoshikiKubun)
            ' Layout "4" has no attached-schedule panel, only the special-calculation group.
            Case "4"
                '軽減税率選択項目の表示・非表示制御
                Me.SetVisibleEnableKeigenTokureiSelect()
            ' Layout "5" shows its note panel and both old-rate labels, in addition to the
            ' attached-schedule panel.
            Case "5"
                '令和2年4月改正様式の注記
                Me.pnlChukiR02April.Visible = True
                '旧税率の取引がない場合
                Me.lblKyuzeiritsuTorihikiNashi.Visible = True
                '旧税率の取引がある場合
                Me.lblKyuzeiritsuTorihikiAri.Visible = True
                '付表の様式選択エリアを表示する。
                Me.ShowFuhyoYoshikiPanel(shinkokushoYoshikiKubun)
                '軽減税率選択項目の表示・非表示制御
                Me.SetVisibleEnableKeigenTokureiSelect()
                ' The frame grows only when SetVisibleEnableKeigenTokureiSelect chose to show the
                ' special-calculation group. Example: with a panel height of 96, headOption_l is
                ' 26 + 96 = 122, the frame grows by 122 + 8 = 130, and the group moves down by
                ' 122.
                If Me.gpbKeigenTokureiSelect.Visible Then
                    '軽減税率選択グループ表示時は、申告書様式枠を広げ、軽減税率枠を下げる
                    Dim headOption_l As Integer = 26 + Me.pnlFuhyoYoshiki.Size.Height
                    Dim Margin_k As Integer = 8
                    '申告書及び付表様式選択
                    Me.gpbShinkokushoFuhyoYoshikiSelect.Size = New Size(Me.gpbShinkokushoFuhyoYoshikiSelect.Size.Width, Me.gpbShinkokushoFuhyoYoshikiSelect.Size.Height + (headOption_l + Margin_k))
                    Me.gpbKeigenTokureiSelect.Location = New Point(Me.gpbKeigenTokureiSelect.Location.X, Me.gpbKeigenTokureiSelect.Location.Y + headOption_l)
                End If
            ' Layout "6" adds the 20% panel. Its checkbox then controls both the attached-schedule
            ' panel and the special-calculation group.
            Case "6"
                '旧税率の取引がない場合
                Me.lblKyuzeiritsuTorihikiNashi.Visible = True
                '旧税率の取引がある場合
                Me.lblKyuzeiritsuTorihikiAri.Visible = True

                '２割特例表示
                Me.pnlNiwaritokureiKbn.Visible = True

                ' The 20% rule is offered only when the period starts on or before 2026/09/30.
                If UserContext.Komonsaki.FromJigyoNendo <= DateValue("2026/09/30") Then
                    ' Periods starting on or before 2026/09/30 can turn the 20% rule on or off.
                    Me.pnlNiwaritokureiKbn.Enabled = True
                Else
                    ' For periods starting after 2026/09/30 the 20% rule is forced off. Clearing
                    ' the box raises CheckedChanged, which runs this method once more with the box
                    ' already clear and completes the layout there.
                    If Me.chkNiwaritokureiKbn.Checked = True Then
                        Me.chkNiwaritokureiKbn.Checked = False
                        Exit Sub
                    End If
                    ' Reached only when the box is already clear, so the disabled panel always
                    ' shows the rule as off.
                    Me.pnlNiwaritokureiKbn.Enabled = False
                End If
                '付表の様式選択エリアを表示する。
                Me.ShowFuhyoYoshikiPanel(shinkokushoYoshikiKubun)
                '２割特例で使用する様式名を表示する
                If Me.IsKaniKazeiKomonsaki Then
                    ' Only category "1" counts as simplified here, so any other category gets the
                    ' general-tax caption.
                    Me.lblNiwaritokureiKbn.Text = "消費税申告書(簡易課税用)第1表・第2表、付表6"
                Else
                    Me.lblNiwaritokureiKbn.Text = "消費税申告書(一般用)第1表・第2表、付表6"
                End If

                ' Read after any forced clearing above, so it reflects the final state of the box.
                Dim isChecked As Boolean = Me.chkNiwaritokureiKbn.Checked
                ' While the 20% rule is checked, the attached-schedule layout choice is disabled.
                If isChecked = True Then
                    ' The disabled panel keeps its radios, and SaveDataSet still stores them as
                    ' the attached-schedule value.
                    Me.pnlFuhyoYoshiki.Enabled = False
                Else
                    Me.pnlFuhyoYoshiki.Enabled = True
                End If

                '軽減税率選択項目の表示・非表示制御
                Me.SetVisibleEnableKeigenTokureiSelect()
                ' Under general or simplified tax this can be True only for periods starting
                ' before 2023/10/01. SetVisibleEnableKeigenTokureiSelect hides the group for later
                ' starts in both categories.
                If Me.gpbKeigenTokureiSelect.Visible Then
                    '軽減税率選択グループ表示時は、付表様式を２割特例の下に移動し、申告書様式枠を広げ、軽減税率枠を下げる
                    Dim headOption As Integer = 46 + pnlFuhyoYoshiki.Size.Height + Me.pnlNiwaritokureiKbn.Size.Height
                    Dim Margin_k As Integer = 8
                    ' Example: with a 20% panel height of 36, opOption1_2 is 4 + 36 = 40, and the
                    ' attached-schedule panel moves down 50 including the extra 10.
                    Dim opOption1_2 As Integer = 4 + Me.pnlNiwaritokureiKbn.Size.Height

                    '申告書及び付表様式選択
                    Me.pnlFuhyoYoshiki.Location = New Point(Me.pnlFuhyoYoshiki.Location.X, Me.pnlFuhyoYoshiki.Location.Y + opOption1_2 + 10)
                    ' The group only grows from the designer size because
                    ' ResetDesignShinkokushoOption ran at the top of this method. With the
                    ' designer sizes, headOption is 46 + 96 + 36 = 178, so the group goes from 214
                    ' to 214 + 186 = 400, the 20% panel pushes the layout panel from Y 78 to 128,
                    ' and the special-calculation group moves from Y 78 to 256.
                    Me.gpbShinkokushoFuhyoYoshikiSelect.Size = New Size(Me.gpbShinkokushoFuhyoYoshikiSelect.Size.Width, Me.gpbShinkokushoFuhyoYoshikiSelect.Size.Height + (headOption + Margin_k))
                    Me.gpbKeigenTokureiSelect.Location = New Point(Me.gpbKeigenTokureiSelect.Location.X, Me.gpbKeigenTokureiSelect.Location.Y + headOption)

                Else
                    ' With no special-calculation group, the frame only grows by the 20% panel: 8
                    ' + 36 = 44, from 214 to 258. The layout panel still moves from Y 78 to 128.
                    Dim headOptionHead As Integer = pnlFuhyoYoshiki.Size.Height
                    '２割特例の分だけ広げる
                    Dim headOption As Integer = 8 + Me.pnlNiwaritokureiKbn.Size.Height
                    ' Uses the same offset as the other branch, so the attached-schedule panel
                    ' lands in the same place whether or not the special-calculation group is
                    ' shown.
                    Dim opOption1_2 As Integer = 4 + Me.pnlNiwaritokureiKbn.Size.Height

                    '申告書及び付表様式選択
                    Me.pnlFuhyoYoshiki.Location = New Point(Me.pnlFuhyoYoshiki.Location.X, Me.pnlFuhyoYoshiki.Location.Y + opOption1_2 + 10)
                    ' Only the frame grows here. The special-calculation group stays at its reset
                    ' position because it is hidden.
                    Me.gpbShinkokushoFuhyoYoshikiSelect.Size = New Size(Me.gpbShinkokushoFuhyoYoshikiSelect.Size.Width, Me.gpbShinkokushoFuhyoYoshikiSelect.Size.Height + headOption)

                End If
        End Select

    End Sub

#End Region


#Region "排他制御"

    ''' <summary>
    ''' 排他を掛ける
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks>データに直接かかわる制御</remarks>
    Private Function RegistExclusion() As Boolean
        ' HasExclusion is cleared first, so a failed register always leaves it False.
        Dim isOK As Boolean = False
        Me.HasExclusion = False

        '排他制御処理
        Dim exClusion As ExclusionResultData = New ExclusionController().ExclusionRegister(Me.UserContext, Me.MyExclusionParameter, ExclusionResultData.ExclusionLevel.都道府県民税と申告書作成単位, False)
        ' HasExclusion becomes True only when the register succeeds. MyClosing's save and the
        ' release both depend on it.
        If (exClusion.CheckResult = False) Then
            '他で排他が掛けられている場合はメッセージを表示する
            UIUtil.ShowMessage(Me.UserContext, "Exclusion_Err_Komonsaki", "", "", "", "", "", "")
        Else
            '排他を掛け完了した事をフラグに起こす
            isOK = True
            Me.HasExclusion = True
        End If

        Return isOK
    End Function

    ''' <summary>
    ''' 排他をはずす
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ReleaseExclusion()
        ' The check and the release both reuse the cached parameters, so they refer to the same
        ' GUID and keys as the register in MyLoad.
        Dim excCtrl As ExclusionController = New ExclusionController
        ' The check uses a different level from the register. The release runs only when this
        ' check reports False, and HasExclusion is cleared either way.
        Dim exClu As ExclusionResultData = excCtrl.ExclusionCheck(Me.UserContext, Me.MyExclusionParameter, ExclusionResultData.ExclusionLevel.申告書作成単位, False)
        If exClu.CheckResult = False Then
            '排他解除実行
            excCtrl.ExclusionRelease(Me.UserContext, Me.MyExclusionParameter, True)
        End If
        ' Cleared even when no release was sent, so MyClosing does not try to release a second
        ' time.
        Me.HasExclusion = False
        excCtrl = Nothing
    End Sub

#End Region


#Region "エラーチェック"

    ''' <summary>
    ''' エラーチェック処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ValidateForm() As Boolean
        ' Returns True without any check when the layout has no special-calculation group, which
        ' means any code other than "4", "5" or "6", including no selection.
        Dim isOK As Boolean = True

        Dim shinkokushoYoshikiKbn As String = Me.GetSelectedShinkokushoYosikiKubunValue()

        '軽減税率選択グループを持つ様式の場合のみチェックする
        If (New String() {"6", "5", "4"}).Contains(shinkokushoYoshikiKbn) Then

            '基準期間の課税売上高チェック
            If Me.IsValidKazeiKikanUriage = False Then
                ' The sales check runs before the combination check, so at most one error message
                ' appears for each close attempt.
                Return False
            End If

            '複数選択チェック
            If Me.IsValidMultiSelectKeigenTokurei() = False Then
                Return False
            End If
        End If

        Return isOK
    End Function

    ''' <summary>
    ''' 基準期間の課税売上高が5千万円を超える場合に
    ''' 中小事業者の税額計算の特例を選択しているとエラーとする
    ''' </summary>
    ''' <returns>エラーでない場合にTrueを返す</returns>
    ''' <remarks></remarks>
    Private Function IsValidKazeiKikanUriage() As Boolean

        ' Stays True unless the base-period sales exceed the limit while at least one
        ' special-calculation option is set to "used".
        Dim isOK As Boolean = True

        ' The table is chosen from the saved layout, not the one currently selected on screen.
        Dim shinkokushoYoshikiKbn As String = Me.BackupShzBaseData.T_ShzBase(0).ShinkokushoYoshikiKbn

        '基準期間の課税売上高
        Dim uriage As Decimal
        ' cacheDs and cacheDt name the stored return data set and table that hold the base-period
        ' sales, and cacheCol names its column. unitDigit scales the value to yen.
        Dim cacheDs As DataSet = Nothing
        Dim cacheDt As String = String.Empty
        Dim cacheCol As String = String.Empty
        Dim unitDigit As Decimal = Decimal.One

        ' Simplified tax reads column KaniKingaku16 from whichever table the layout selects.
        If Me.IsKaniKazeiKomonsaki() Then
            cacheCol = "KaniKingaku16"

            ' "2" and "3" share one table, and "4" and "5" share another. "6" and any other code
            ' fall through to Case Else.
            Select Case shinkokushoYoshikiKbn
                Case "0"
                    cacheDt = "T_ShzShinkokushoKani"
                    cacheDs = Me.MyData.ShzShinkokushoKani
                Case "1"
                    cacheDt = "T_Shz8perShinkokushoKani"
                    cacheDs = Me.MyData.Shz8perShinkokushoKani
                Case "2", "3"
                    cacheDt = "T_Shz6ShuShinkokushoKani"
                    cacheDs = Me.MyData.Shz6ShuShinkokushoKani
                Case "4", "5"
                    cacheDt = "T_Shz10PerShinkokushokani"
                    cacheDs = Me.MyData.Shz10PerShinkokushoKani
                Case Else
                    cacheDt = "T_ShzVR051ShinkokushoKani"
                    cacheDs = Me.MyData.ShzVR051ShinkokushoKani
            End Select
        Else
            '千円単位で保持している様式は円単位に補正する
            cacheCol = "KijunkikanKazeiuriage"

            Select Case shinkokushoYoshikiKbn
                Case "0"
                    cacheDt = "T_ShzShinkokushoIppan"
                    cacheDs = Me.MyData.ShzShinkokushoIppan
                Case "1", "2"
                    cacheDt = "T_Shz8perShinkokushoIppan"
                    cacheDs = Me.MyData.Shz8perShinkokushoIppan
                Case "3"
                    cacheDt = "T_ShzV272ShinkokushoIppan"
                    cacheDs = Me.MyData.ShzV272ShinkokushoIppan
                    ' Example: a stored 50,001 becomes 50,001,000, which is over the 50,000,000
                    ' limit. A stored 50,000 becomes exactly 50,000,000, which passes because the
                    ' test is strictly greater.
                    unitDigit = 1000
                Case "4", "5"
                    cacheDt = "T_Shz10PerShinkokushoIppan"
                    cacheDs = Me.MyData.Shz10PerShinkokushoIppan
                    unitDigit = 1000
                Case Else
                    cacheDt = "T_ShzVR051ShinkokushoIppan"
                    cacheDs = Me.MyData.ShzVR051ShinkokushoIppan
                    ' Whichever table is picked must hold at least one row, because the value is
                    ' read from Rows(0). An exception there is caught by MyClosing, which cancels
                    ' the close.
                    unitDigit = 1000
            End Select
        End If

        ' 単位補正を行った値を比較する
        uriage = Decimal.Multiply(NullReplace.NDec(cacheDs.Tables(cacheDt).Rows(0).Item(cacheCol)), unitDigit)

        '課税売上高が５千万を超える場合はエラーとする。
        If 50000000 < uriage Then

            ' Any one of the three "used" options triggers the error. With all three at "not
            ' used", a large sales figure is accepted.
            If Me.optKeigenTokurei5_1kbn1.Checked = True OrElse _
                Me.optKeigenTokurei5_2Kbn1.Checked = True OrElse _
                    Me.optKeigenTokurei5_3Kbn1.Checked = True Then
                isOK = False
                ShzUICommon.ShowErrorMessage(Me, "Shz_Err_Tokurei_K_UriageOver")
                ' Focus moves to the control after the layout combo box, the same control MyLoad
                ' focuses first.
                Me.SelectNextControl(Me.cboShinkokushoYoshikiKbn, True, True, True, True)
            End If

        End If
        cacheDs = Nothing
        Return isOK
    End Function

    ''' <summary>
    ''' 軽減税率選択チェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsValidMultiSelectKeigenTokurei() As Boolean

        '複数選択チェック
        Dim isOK As Boolean = True
        ' Under general tax, 5_2 cannot be combined with 5_1 or 5_3. 5_1 together with 5_3 is
        ' allowed.
        If IsKaniKazeiKomonsaki() = False Then
            '5_2を選択した時、5_1または5_3も選択されていればエラーとする
            If Me.optKeigenTokurei5_2Kbn1.Checked = True Then
                If Me.optKeigenTokurei5_1kbn1.Checked = True OrElse Me.optKeigenTokurei5_3Kbn1.Checked = True Then
                    isOK = False
                    ShzUICommon.ShowErrorMessage(Me, "Shz_Err_TokureiChofuku")
                    ' Uses the same focus move as the sales check, and returns at once so only
                    ' this message is shown.
                    Me.SelectNextControl(Me.cboShinkokushoYoshikiKbn, True, True, True, True)
                    Return isOK
                End If
            End If
        End If
        Return isOK
    End Function


    ''' <summary>
    ''' 申告書作成単位が簡易課税かどうか判定
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsKaniKazeiKomonsaki() As Boolean

        Dim FuhyoYoshiki As Boolean = False

        ' Only "1" returns True. Every other value returns False.
        If "1".Equals(Me.KazeiKubun) = True Then
            FuhyoYoshiki = True
        Else
            If (New String() {"0", "2"}).Contains(Me.KazeiKubun) Then
                FuhyoYoshiki = False
            End If
        End If

        ' Reads MyData through KazeiKubun, so it must not be called before GetDBData has filled
        ' MyData.
        Return FuhyoYoshiki

    End Function


    ''' <summary>
    ''' 申告書作成単位が一般課税かどうか判定
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsIppanKazeiKomonsaki() As Boolean

        Dim FuhyoYoshiki As Boolean = False

        ' Only "0" or "2" return True. Every other value returns False.
        If (New String() {"0", "2"}).Contains(Me.KazeiKubun) Then
            FuhyoYoshiki = True
        Else
            If "1".Equals(Me.KazeiKubun) Then
                FuhyoYoshiki = False
            End If
        End If

        ' Like the simplified check, this reads KazeiKubun on every call, so it needs MyData to be
        ' loaded.
        Return FuhyoYoshiki

    End Function

#End Region


    ''' <summary>
    ''' 軽減税率選択の表示・非表示及び選択可否を制御
    ''' 【表示条件】
    ''' ・軽減税率選択グループを持つ様式が選択されている
    ''' 【表示制御】
    ''' ・課税期間が令和5年10月1日以後開始の場合は表示しない
    ''' ・２割特例を選択している場合は表示しない
    ''' </summary>
    ''' <remarks>令和5年12月分申告用に改修。</remarks>
    Private Sub SetVisibleEnableKeigenTokureiSelect()

        ' The three flags start True and are cleared by the rules below. The first decides whether
        ' the group is visible, the second whether 5_2 can be chosen, and the third whether 5_3
        ' can be chosen.
        Dim tokureiSentakuHyouziNashi As Boolean
        Dim niwariTokureiSentakuNashi As Boolean
        Dim chuushouTokurei3SentakuNashi As Boolean

        '軽減税率選択グループを持つ様式でない場合は、表示制御を行わない
        If (New String() {"6", "5", "4"}).Contains(Me.GetSelectedShinkokushoYosikiKubunValue()) = False Then

            ' For other layouts the group stays hidden, as ShowShinkokushoYoshikiOption left it.
            ' MyLoad's extra call after ShowFormData also ends here for those layouts.
            Exit Sub

        End If

        '２割特例の選択状態
        Dim niwaritokureiChecked As Boolean = Me.chkNiwaritokureiKbn.Checked

        tokureiSentakuHyouziNashi = True
        niwariTokureiSentakuNashi = True
        chuushouTokurei3SentakuNashi = True

        ' When the category is neither general nor simplified, all three flags stay True and the
        ' group is shown with every choice enabled.
        If Me.IsIppanKazeiKomonsaki() = True Then

            ' Under general tax the group is hidden for periods starting on or after 2023/10/01.
            ' From 2020/10/01 it is hidden when the 20% rule is checked, and 5_3 is disabled.
            If New Date(2023, 10, 1) <= UserContext.Komonsaki.FromJigyoNendo Then
                '令和5年10月1日以後開始
                tokureiSentakuHyouziNashi = False

            ElseIf New Date(2020, 10, 1) <= Me.UserContext.Komonsaki.FromJigyoNendo Then
                '令和2年10月1日以後開始

                '２割特例を選択している場合は表示しない
                If Me.pnlNiwaritokureiKbn.Visible Then
                    ' The 20% panel is visible only for layout "6", so for layouts "4" and "5" the
                    ' checkbox has no effect here.
                    If niwaritokureiChecked Then
                        tokureiSentakuHyouziNashi = False
                    End If
                End If

                '5_3は選択不可
                chuushouTokurei3SentakuNashi = False

            End If
        ElseIf Me.IsKaniKazeiKomonsaki() = True Then

            ' Under simplified tax the group is hidden for periods starting on or after
            ' 2023/10/01. Otherwise it is hidden when the 20% rule is checked, and 5_2 and 5_3 are
            ' always disabled.
            If New Date(2023, 10, 1) <= Me.UserContext.Komonsaki.FromJigyoNendo Then
                '令和5年10月1日以後開始
                tokureiSentakuHyouziNashi = False

            Else

                '２割特例を選択している場合は表示しない
                If Me.pnlNiwaritokureiKbn.Visible Then
                    If niwaritokureiChecked Then
                        tokureiSentakuHyouziNashi = False
                    End If
                End If

                '簡易課税は5_2、5_3は選択不可
                niwariTokureiSentakuNashi = False
                chuushouTokurei3SentakuNashi = False

            End If
        End If
        '軽減税率選択グループの表示制御
        Me.gpbKeigenTokureiSelect.Visible = tokureiSentakuHyouziNashi

        '非表示項目の初期化処理
        If tokureiSentakuHyouziNashi = False Then
            ' The radios of a hidden group are reset, so SaveDataSet stores False for all three
            ' flags.
            Me.optKeigenTokurei5_1kbn0.Checked = True
            Me.optKeigenTokurei5_2Kbn0.Checked = True
            Me.optKeigenTokurei5_3Kbn0.Checked = True
        End If
        '5_2を選択不可にする
        If niwariTokureiSentakuNashi = False Then
            Me.lblKeigenTokurei5_2Kbn.Enabled = False
            Me.optKeigenTokurei5_2Kbn0.Enabled = False
            Me.optKeigenTokurei5_2Kbn1.Enabled = False
            ' Checking option 0 keeps the stored 5_2 flag False while the choice is disabled.
            Me.optKeigenTokurei5_2Kbn0.Checked = True
        End If
        '5_3を選択不可にする
        If chuushouTokurei3SentakuNashi = False Then
            Me.lblKeigenTokurei5_3Kbn.Enabled = False
            Me.optKeigenTokurei5_3Kbn0.Enabled = False
            Me.optKeigenTokurei5_3Kbn1.Enabled = False
            ' Checking option 0 keeps the stored 5_3 flag False while the choice is disabled.
            Me.optKeigenTokurei5_3Kbn0.Checked = True
        End If

    End Sub


#Region "申告書様式オプションの設計"

    ''' <summary>
    ''' 申告書及び付表の様式オプションのサイズ及び場所を保持する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub BackupDesionShinkokushoOption()
        ' Must run before any layout pass. InitializeForm calls it from MyLoad before ShowFormData
        ' triggers the first pass.
        Me.OriginalSizeShinkokushoFuhyoYoshikiSelect = Me.gpbShinkokushoFuhyoYoshikiSelect.Size
        Me.OriginalLocationKeigenTokureiSelect = Me.gpbKeigenTokureiSelect.Location
        Me.OriginalLocationpnlFuhyoYoshiki = Me.pnlFuhyoYoshiki.Location
    End Sub

    ''' <summary>
    ''' 申告書及び付表の様式オプションの設計を初期化する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ResetDesignShinkokushoOption()
        ' Called at the top of every layout pass, so the growth added for layouts "5" and "6"
        ' always starts from the recorded size and never accumulates.
        Me.gpbShinkokushoFuhyoYoshikiSelect.Size = Me.OriginalSizeShinkokushoFuhyoYoshikiSelect
        Me.gpbKeigenTokureiSelect.Location = Me.OriginalLocationKeigenTokureiSelect
        Me.pnlFuhyoYoshiki.Location = Me.OriginalLocationpnlFuhyoYoshiki
    End Sub

    ''' <summary>
    ''' 申告書様式区分に対して付表様式オプションを表示する
    ''' </summary>
    ''' <param name="shinkokushoYoshikiKubun" >申告書様式区分</param>
    ''' <remarks></remarks>
    Private Sub ShowFuhyoYoshikiPanel(ByVal shinkokushoYoshikiKubun As String)

        '付表様式表示
        Me.pnlFuhyoYoshiki.Visible = True

        ' Sets the two radio captions and their notes. The simplified-tax wording is chosen only
        ' when the category is "1".
        Select Case shinkokushoYoshikiKubun
            Case "1"    '平成26年4月改正様式
                If Me.IsKaniKazeiKomonsaki() = True Then
                    Me.optFuhyoYoshikiKbn0.Text = "消費税申告書(簡易課税用)､付表5"
                    Me.optFuhyoYoshikiKbn1.Text = "消費税申告書(簡易課税用)､付表4､付表5-(2)"
                Else
                    Me.optFuhyoYoshikiKbn0.Text = "消費税申告書(一般用)､付表2"
                    Me.optFuhyoYoshikiKbn1.Text = "消費税申告書(一般用)､付表1､付表2-(2)"
                End If
                ' The notes describe the period each option applies to. Layouts "1" and "2" share
                ' their captions and differ only in these notes.
                Me.lblFuhyoYoshiki1.Text = "（平成26年4月1日以後に終了する課税期間で、経過措置対象課税資産の譲渡等を" & _
                    "含まない場合に使用）"
                Me.lblFuhyoYoshiki2.Text = "（平成26年4月1日以後に終了する課税期間で、経過措置対象課税資産の譲渡等を" & _
                    "含む場合に使用）"
            Case "2"    '平成27年4月改正様式
                If Me.IsKaniKazeiKomonsaki() = True Then
                    Me.optFuhyoYoshikiKbn0.Text = "消費税申告書(簡易課税用)､付表5"
                    Me.optFuhyoYoshikiKbn1.Text = "消費税申告書(簡易課税用)､付表4､付表5-(2)"
                Else
                    Me.optFuhyoYoshikiKbn0.Text = "消費税申告書(一般用)､付表2"
                    Me.optFuhyoYoshikiKbn1.Text = "消費税申告書(一般用)､付表1､付表2-(2)"
                End If
                Me.lblFuhyoYoshiki1.Text = "（平成27年4月1日以後に開始する課税期間で、経過措置対象課税資産の譲渡等を" & _
                    "含まない場合に使用）"
                Me.lblFuhyoYoshiki2.Text = "（平成27年4月1日以後に開始する課税期間で、経過措置対象課税資産の譲渡等を" & _
                    "含む場合に使用）"
            Case "3"    '平成27年10月改正様式
                If Me.IsKaniKazeiKomonsaki() = True Then
                    Me.optFuhyoYoshikiKbn0.Text = "消費税申告書(簡易課税用)､付表5"
                    Me.optFuhyoYoshikiKbn1.Text = "消費税申告書(簡易課税用)､付表4､付表5-(2)"
                    Me.lblFuhyoYoshiki1.Text = "（平成28年1月1日以後に開始する課税期間で、経過措置対象課税資産の譲渡等を" & _
                                        "含まない場合に使用）"
                    Me.lblFuhyoYoshiki2.Text = "（平成28年1月1日以後に開始する課税期間で、経過措置対象課税資産の譲渡等を" & _
                                        "含む場合に使用）"
                Else
                    ' For layout "3" outside simplified tax, the captions also name the
                    ' special-purchase statement, matching the group that general tax enables.
                    Me.optFuhyoYoshikiKbn0.Text = "消費税申告書(一般用)､付表2、特定課税仕入れがある場" & _
                    "合の課税標準額等の内訳書"
                    Me.optFuhyoYoshikiKbn1.Text = "消費税申告書(一般用)､付表1､付表2-(2)、特定課税仕入れがある場" & _
                    "合の課税標準額等の内訳書"
                    Me.lblFuhyoYoshiki1.Text = "（平成27年10月1日以後に終了する課税期間で、経過措置対象課税資産の譲渡等を" & _
                    "含まない場合に使用）"
                    Me.lblFuhyoYoshiki2.Text = "（平成27年10月1日以後に終了する課税期間で、経過措置対象課税資産の譲渡等を" & _
                    "含む場合に使用）"
                End If
            Case "5"    '令和2年4月改正様式
                If Me.IsKaniKazeiKomonsaki() = True Then
                    ' Layouts "5" and "6" share their captions and differ only in the date wording
                    ' of the notes.
                    Me.optFuhyoYoshikiKbn0.Text = "消費税申告書（簡易課税用）第1表･第2表、付表4-3、5-3"
                    Me.optFuhyoYoshikiKbn1.Text = "消費税申告書（簡易課税用）第1表･第2表、付表4-1、4-2、5-1、5-2"
                Else
                    Me.optFuhyoYoshikiKbn0.Text = "消費税申告書（一般用）第1表･第2表、付表1-3、2-3"
                    Me.optFuhyoYoshikiKbn1.Text = "消費税申告書（一般用）第1表･第2表、付表1-1、1-2、2-1、2-2"
                End If
                Me.lblFuhyoYoshiki1.Text = "（令和2年4月1日以後に終了する課税期間で、経過措置対象課税資産の譲渡等を" & _
                                    "含まない場合に使用）"
                Me.lblFuhyoYoshiki2.Text = "（令和2年4月1日以後に終了する課税期間で、経過措置対象課税資産の譲渡等を" & _
                                    "含む場合に使用）"

            Case "6"    '令和5年10月改正様式
                If Me.IsKaniKazeiKomonsaki() = True Then
                    Me.optFuhyoYoshikiKbn0.Text = "消費税申告書（簡易課税用）第1表･第2表、付表4-3、5-3"
                    Me.optFuhyoYoshikiKbn1.Text = "消費税申告書（簡易課税用）第1表･第2表、付表4-1、4-2、5-1、5-2"
                Else
                    Me.optFuhyoYoshikiKbn0.Text = "消費税申告書（一般用）第1表･第2表、付表1-3、2-3"
                    Me.optFuhyoYoshikiKbn1.Text = "消費税申告書（一般用）第1表･第2表、付表1-1、1-2、2-1、2-2"
                End If


                Me.lblFuhyoYoshiki1.Text = "（令和5年10月1日以後に終了する課税期間で、経過措置対象課税資産の譲渡等を" & _
                                    "含まない場合に使用）"
                Me.lblFuhyoYoshiki2.Text = "（令和5年10月1日以後に終了する課税期間で、経過措置対象課税資産の譲渡等を" & _
                                    "含む場合に使用）"

            Case Else
                ' Callers pass only "1", "2", "3", "5" or "6". Layouts "0" and "4" never show this
                ' panel.
                Throw New ApplicationException("想定外の申告書様式区分で本メソッドが呼び出されました。")
        End Select

    End Sub

#End Region


End Class
