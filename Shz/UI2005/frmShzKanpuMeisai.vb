' Implements one input page for a consumption-tax return tree. It shows and collects reason
' checkboxes, a tax-basis combo, a taxable-asset detail control (uclKanpuShisanMeisai), a
' five-column export transaction sheet (shtYushutsuMeisai), and bank and customs-broker fields.
' ShowData copies the first rows of the shared dataset m_CommonDS into the controls, and SetData
' copies them back, rebuilding the export table from every sheet row. Initialize wires Enter/Leave
' handlers to all controls, so function keys F6–F8, Shift+F6–F8 and F11 are captioned and enabled
' only while one of the two grids has focus. Each key handler then acts on whichever grid is
' active, and the page-transition hooks hold the page while the detail control reports an error.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports Jalnorex.Ixvorio.Common.UI

Public Class frmShzKanpuMeisai
    Inherits frmShzTreePageBase

    ''' <summary>
    ''' Helper that ties cboKazeiShisanZei to a stored value, a default and an override flag;
    ''' ShowData registers the combo with it, and SetData reads the combo's IsOverWrite back into
    ''' the row.
    ''' </summary>
    Private ShzOverWriteControler As New ShzOverWriteControler(Me)

    ''' <summary>
    ''' カラムキー(取引先名)
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Col_TorihikisakiName As Integer = 0
    ''' <summary>
    ''' カラムキー(取引先所在地)
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Col_TorihikisakiAddress As Integer = 1
    ''' <summary>
    ''' カラムキー(取引金額)
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Col_TorihikiKingaku As Integer = 2
    ''' <summary>
    ''' カラムキー(取引商品名)
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Col_TorihikiShohinName As Integer = 3
    ''' <summary>
    ''' カラムキー(所轄税関署名)
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Col_ShokatsuZeikanName As Integer = 4

#Region "初期処理"

    ''' <summary>
    ''' Only builds the designer controls; data binding waits for the Load event, which supplies the
    ''' user context and the shared dataset.
    ''' </summary>
    Public Sub New()
        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Every function-key handler and the Enter/Leave handlers read keys through this property;
    ''' when the base class has no controller, it looks up a control named "uclBaseFunction" on the
    ''' parent form, repeating that search on each access.
    ''' </summary>
    Public Shadows ReadOnly Property FunctionControler() As JalnorexFunctionControl
        Get
            If MyBase.FunctionControler Is Nothing Then
                Return CType(UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), JalnorexFunctionControl)
            Else
                Return MyBase.FunctionControler
            End If
        End Get
    End Property

    ''' <summary>画面初期処理（一度だけ）: 明細一覧を作り、入力項目の Enter/Leave を設定する</summary>
    Protected Overrides Sub Initialize()
        ' 明細一覧（資産の種類 0）を作る。UserContext を先に入れ、行は MaxRows の設定で作られる
        With uclKanpuShisanMeisai
            .UserContext = UserContext
            .KomonsakiInfoData = m_CommonDS.ShzKomonsakiInfoData
            ' Reads the form style from the first ShzBase row, so the base table must already hold
            ' at least one row when Initialize runs.
            .ShinkokushoYoshikiKbn = m_CommonDS.ShzBaseData.T_ShzBase(0).ShinkokushoYoshikiKbn
            .GamenKbn = "1"
            .ShisanShuBetsu = "0"
            .MaxRows = .MaxRows
        End With
        ' 明細一覧に入るとファンクションキー（追加・挿入・削除・取引先ガイド）を切り替える
        SetEvent(Me, True)
    End Sub

    ''' --------------------------------------------------------------------------------
    '''  <summary>
    '''       ロード処理
    '''  </summary>
    ''' 
    '''  <remarks>
    '''  </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub frmShzKanpuMeisai_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The page must be hosted by a frmShzTreeInputBase: DirectCast throws for any other parent
        ' type, and the exception is caught and shown as a load error rather than stopping the
        ' form.
        Try
            InitializeBase(DirectCast(Me.ParentForm, frmShzTreeInputBase).UserContext, DirectCast(Me.ParentForm, frmShzTreeInputBase).m_CommonDS)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面をロードする時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "データセット"

    ''' --------------------------------------------------------------------------------
    '''  <summary>
    '''       画面に表示するデータをセットします。
    '''  </summary>
    ''' 
    '''  <remarks>
    '''　　　　データセットから各コントロールに、データをセットします。
    '''  </remarks>
    ''' --------------------------------------------------------------------------------
    Friend Overrides Sub ShowData()

        '***** 初期処理 *****
        Dim ShzKanpuMeisaishoRow As ShzKanpuMeisaishoData.T_ShzKanpuMeisaishoRow 'データロー
        'データセットから各コントロールに、データをセットする
        ShzKanpuMeisaishoRow = m_CommonDS.ShzKanpuMeisaishoData.T_ShzKanpuMeisaisho(0)

        '**** 選択画面でShzBaseより各種情報取得 ****
        Dim ShzBaseRow As ShzBaseData.T_ShzBaseRow = m_CommonDS.ShzBaseData.T_ShzBase(0)

        '***** 申告書の様式情報 *****
        Select Case ShzBaseRow.ShinkokushoYoshikiKbn
            ' For style codes "0" to "3" the output choice is hidden and option 0 is forced;
            ' SetData stores optKanpuOutputKbn1.Checked, so the saved flag follows whichever
            ' option is checked here.
            Case "0", "1", "2", "3"
                gpbKanpuOutputKbn.Visible = False
                optKanpuOutputKbn0.Checked = True
            Case Else
                ' Other style codes show the stored flag: True selects option 1, False selects
                ' option 0.
                If ShzBaseRow.KanpuOutputKbn Then
                    optKanpuOutputKbn1.Checked = True
                Else
                    optKanpuOutputKbn0.Checked = True
                End If
        End Select

        '***** チェックボックス／テキストボックス *****
        chkMenzeiTorihiki.Checked = ShzKanpuMeisaishoRow.RiyuMenzeiTorihikiKbn
        ' The three reason flags and the free-text reason are restored one-to-one; SetData writes
        ' the same four fields back in the same order.
        chkSetsubiToshi.Checked = ShzKanpuMeisaishoRow.RiyuSetsubiToshiKbn
        chkSonota.Checked = ShzKanpuMeisaishoRow.RiyuSonotaKbn
        txtSonota.DBValue = ShzKanpuMeisaishoRow.NRiyuSonotaNaiyo

        '***** コンボボックス *****
        '会計方式
        Dim ShzCommonLogicGW As New ShzCommonLogicGW
        ' The accounting-method code is fetched through the service gateway on every ShowData
        ' call; it only decides the combo's default, not the stored value.
        Dim KeiriShikiKbn As String = ShzCommonLogicGW.GetKeiriHoshiki(m_UserContext, m_CommonDS.ShzKomonsakiInfoData).KeiriHoshikiKbn
        '会計方式が"2"の場合は税込、それ以外は税抜を既定値とする
        Dim DefaultValue As String
        ' Example: a method code of "2" makes "0" the default index; any other code, such as "1",
        ' makes "1" the default.
        If KeiriShikiKbn = "2" Then
            DefaultValue = "0"
        Else
            DefaultValue = "1"
        End If
        ' Registers the combo with its stored value, the computed default and the stored override
        ' flag; SetData later saves the combo's SelectedIndex as text (index 1 becomes "1")
        ' together with IsOverWrite.
        Me.ShzOverWriteControler.Add(Me.cboKazeiShisanZei, ShzKanpuMeisaishoRow.NKazeiShisanZei, DefaultValue, ShzKanpuMeisaishoRow.KazeiShisanZeiKbn)

        '売上のセット
        uclKanpuShisanMeisai.SetData(m_CommonDS.ShzKanpuShisanData, m_IsFocusChanging)

        'sheetにデータセット
        Dim ZInde As Integer
        ' Redraw is switched off while cells are filled, and the Finally block turns it back on
        ' even if a cell write throws.
        Try
            shtYushutsuMeisai.Redraw = False
            ' Iterates over the dataset rows, not the sheet rows; row ZInde of the table goes to
            ' sheet row ZInde.
            For ZInde = 0 To m_CommonDS.ShzKanpuYushutsuData.T_ShzKanpuYushutsu.Count - 1

                ' Dataset rows past the sheet's capacity are not shown. With 12 rows and MaxRows
                ' 10, rows 0–9 are shown and the loop exits at 10; SetData rebuilds the table only
                ' from sheet rows, so those extra rows are not written back.
                If ZInde > shtYushutsuMeisai.MaxRows - 1 Then
                    Exit For
                End If

                With m_CommonDS.ShzKanpuYushutsuData.T_ShzKanpuYushutsu(ZInde)
                    ' Each of the five columns is addressed through the Col_ constants; SetData
                    ' reads the same cells with literal indexes 0 to 4, so both must stay in step.
                    UIUtil.SetSheetValue(shtYushutsuMeisai, Col_TorihikisakiName, ZInde, .NTorihikisakiName)
                    UIUtil.SetSheetValue(shtYushutsuMeisai, Col_TorihikisakiAddress, ZInde, .NTorihikisakiAddress)
                    UIUtil.SetSheetValue(shtYushutsuMeisai, Col_TorihikiKingaku, ZInde, .NTorihikiKingaku)
                    UIUtil.SetSheetValue(shtYushutsuMeisai, Col_TorihikiShohinName, ZInde, .NTorihikiShohinName)
                    UIUtil.SetSheetValue(shtYushutsuMeisai, Col_ShokatsuZeikanName, ZInde, .NShokatsuZeikanName)
                End With

            Next ZInde
        Finally
            shtYushutsuMeisai.Redraw = True
        End Try

        '金融機関名
        txtBankName.DBValue = ShzKanpuMeisaishoRow.NKinyukikanName

        '金融機関区分
        UIUtil.SetValue(Me.cboBankName, ShzKanpuMeisaishoRow.NKinyukikanKbn, Nothing)

        '本支店名
        txtShitenName.DBValue = ShzKanpuMeisaishoRow.NHonshitenName

        '本支店区分
        UIUtil.SetValue(Me.cboShitenName, ShzKanpuMeisaishoRow.NHonshitenKbn, Nothing)

        '預金種類
        cboYokin.DBValue = ShzKanpuMeisaishoRow.NYokinShurui

        '口座番号
        txtkozaNumber.DBValue = ShzKanpuMeisaishoRow.NKozaNumber

        '主な通関業者の氏名
        txtName.DBValue = ShzKanpuMeisaishoRow.NTsukanGyoshaName

        '主な通関業者の住所
        txtAddress.DBValue = ShzKanpuMeisaishoRow.NTsukanGyoshaAddress

    End Sub

#End Region

#Region "データセット"

    ''' --------------------------------------------------------------------------------
    '''  <summary>
    '''       データセットに画面のデータをセットします。
    '''  </summary>
    ''' 
    '''  <remarks>
    '''　　　　各コントロールから、データセットにデータをセットします。
    '''  </remarks>
    ''' --------------------------------------------------------------------------------
    Friend Overrides Sub SetData()

        '***** 初期処理 *****
        Dim ShzKanpuMeisaishoRow As ShzKanpuMeisaishoData.T_ShzKanpuMeisaishoRow 'データロー

        'データをセットするデータローを取得
        ShzKanpuMeisaishoRow = m_CommonDS.ShzKanpuMeisaishoData.T_ShzKanpuMeisaisho(0)

        'ShzBaseのデータロー取得
        Dim ShzBaseRow As ShzBaseData.T_ShzBaseRow = m_CommonDS.ShzBaseData.T_ShzBase(0)

        '***** 申告書の様式情報 *****
        ShzBaseRow.KanpuOutputKbn = optKanpuOutputKbn1.Checked

        '***** チェックボックス／テキストボックス *****
        ShzKanpuMeisaishoRow.RiyuMenzeiTorihikiKbn = chkMenzeiTorihiki.Checked
        ' Mirrors the checkbox and text assignments in ShowData, writing the control state back to
        ' the single detail row.
        ShzKanpuMeisaishoRow.RiyuSetsubiToshiKbn = chkSetsubiToshi.Checked
        ShzKanpuMeisaishoRow.RiyuSonotaKbn = chkSonota.Checked
        ShzKanpuMeisaishoRow.NRiyuSonotaNaiyo = txtSonota.DBValue

        '***** コンボボックス *****
        ShzKanpuMeisaishoRow.NKazeiShisanZei = Me.cboKazeiShisanZei.SelectedIndex.ToString
        ' The override flag saved here is what ShowData passes to ShzOverWriteControler.Add on the
        ' next display, alongside the index string saved on the line above.
        ShzKanpuMeisaishoRow.KazeiShisanZeiKbn = cboKazeiShisanZei.IsOverWrite

        '売上金額のセット
        m_CommonDS.ShzKanpuShisanData = uclKanpuShisanMeisai.GetData(m_CommonDS.ShzKanpuShisanData)

        'データセットの内容をクリア
        m_CommonDS.ShzKanpuYushutsuData.T_ShzKanpuYushutsu.Clear()

        '***** データテーブル *****
        Dim ShzKanpuYushutsuRow As ShzKanpuYushutsuData.T_ShzKanpuYushutsuRow 'データロー
        ' The export table was cleared above, so the loop below replaces all earlier rows rather
        ' than merging with them.
        Dim ZIndex As Integer

        ' Every sheet row becomes a table row, blank ones included, so after SetData the table
        ' always holds MaxRows rows with Renban 1 to MaxRows; with MaxRows 10, Renban runs 1 to
        ' 10. Cells are read by literal column index 0 to 4, matching Col_TorihikisakiName through
        ' Col_ShokatsuZeikanName.
        For ZIndex = 0 To shtYushutsuMeisai.MaxRows - 1
            'データセットに行を追加
            ShzKanpuYushutsuRow = m_CommonDS.ShzKanpuYushutsuData.T_ShzKanpuYushutsu.NewT_ShzKanpuYushutsuRow
            'ジムショID
            ShzKanpuYushutsuRow.JimushoID = UserContext.JimushoID
            '来署者内部ID      
            ShzKanpuYushutsuRow.NaibuID = UserContext.Komonsaki.NaibuID
            '連番
            ShzKanpuYushutsuRow.Renban = ZIndex + 1
            '取引先名
            ShzKanpuYushutsuRow.NTorihikisakiName = UIUtil.GetCellValue(shtYushutsuMeisai(0, ZIndex))
            '取引先住所
            ShzKanpuYushutsuRow.NTorihikisakiAddress = UIUtil.GetCellValue(shtYushutsuMeisai(1, ZIndex))
            '取引金額
            ShzKanpuYushutsuRow.NTorihikiKingaku = UIUtil.GetCellValue(shtYushutsuMeisai(2, ZIndex))
            '取引商品名
            ShzKanpuYushutsuRow.NTorihikiShohinName = UIUtil.GetCellValue(shtYushutsuMeisai(3, ZIndex))
            '所轄税関署名
            ShzKanpuYushutsuRow.NShokatsuZeikanName = UIUtil.GetCellValue(shtYushutsuMeisai(4, ZIndex))
            'データセットに行を追加
            m_CommonDS.ShzKanpuYushutsuData.T_ShzKanpuYushutsu.AddT_ShzKanpuYushutsuRow(ShzKanpuYushutsuRow)
        Next ZIndex

        '金融機関名
        ShzKanpuMeisaishoRow.NKinyukikanName = txtBankName.DBValue

        '金融機関区分
        ShzKanpuMeisaishoRow.NKinyukikanKbn = UIUtil.GetValue(cboBankName)

        '本支店名
        ShzKanpuMeisaishoRow.NHonshitenName = txtShitenName.DBValue

        '本支店区分
        ShzKanpuMeisaishoRow.NHonshitenKbn = UIUtil.GetValue(cboShitenName)

        '預金種類
        ShzKanpuMeisaishoRow.NYokinShurui = cboYokin.DBValue

        '口座番号
        ShzKanpuMeisaishoRow.NKozaNumber = txtkozaNumber.DBValue

        '主な通関業者の氏名
        ShzKanpuMeisaishoRow.NTsukanGyoshaName = txtName.DBValue

        '主な通関業者の住所
        ShzKanpuMeisaishoRow.NTsukanGyoshaAddress = txtAddress.DBValue

    End Sub

#End Region

#Region "ページ遷移時処理"

    ''' --------------------------------------------------------------------------------
    '''  <summary>
    '''       登録前にチェックすべき事がある場合の処理です。
    '''  </summary>
    ''' 
    '''  <remarks>
    '''  </remarks>
    ''' --------------------------------------------------------------------------------
    Friend Overrides Function PageClose() As Boolean

        '主な課税資産の譲渡等の明細に入力があればチェックを行う。
        If uclKanpuShisanMeisai.IsErrorDate Then
            ' When the detail control reports an error, this returns True at once and the base
            ' class check is skipped; otherwise the base class decides.
            Return True
        End If

        ' Without a detail error, the result comes entirely from the base implementation.
        Return MyBase.PageClose
    End Function

    ''' --------------------------------------------------------------------------------
    '''  <summary>
    '''   ページが選択される直前の処理です。
    '''  </summary>
    ''' 
    '''  <remarks>
    '''  </remarks>
    ''' --------------------------------------------------------------------------------
    Protected Overrides Function PageBeforeSelect() As Boolean

        '主な課税資産の譲渡等の明細に入力があればチェックを行う。
        If uclKanpuShisanMeisai.IsErrorDate Then
            ' Uses the same error check as PageClose, applied before another page is selected.
            Return True
        End If

        ' Without a detail error, the base class result is returned unchanged.
        Return MyBase.PageBeforeSelect
    End Function

#End Region

#Region "ファンクションキー上のリンクボタンを押された場合の処理"

    ''' --------------------------------------------------------------------------------
    '''  <summary>
    '''       Ｆ６キーが押された時の動作を行う
    '''  </summary>
    ''' 
    '''  <remarks>
    '''  </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub frmShzKanpuMeisai_F6KeyDown() Handles Me.F6KeyDown
        ' Exceptions from the row operation are caught and shown, so a failing add does not escape
        ' the key event.
        Try
            '　Ｆ６キーが使用不可なら抜ける
            If Not FunctionControler.F6Enabled Then
                ' The key's enabled state is set by AllControl_Enter and cleared by
                ' AllControl_Leave, so F6 does nothing unless a grid currently has focus.
                Exit Sub
            End If

            ' Select Case True picks the first branch whose condition holds; focus on any other
            ' control falls through with no action.
            Select Case True
                Case Me.ActiveControl Is uclKanpuShisanMeisai
                    ' The taxable-asset control handles its own rows; the export sheet goes
                    ' through the shared ShzUICommon helper, given the sheet, its first column and
                    ' -1 for the remaining four arguments.
                    uclKanpuShisanMeisai.AddRow()
                Case Me.ActiveControl Is shtYushutsuMeisai
                    '行追加ルーチン呼び出し
                    ShzUICommon.AddRow(shtYushutsuMeisai, Col_TorihikisakiName, -1, -1, -1, -1)
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' --------------------------------------------------------------------------------
    '''  <summary>
    '''       Ｆ７キーが押された時の動作を行う
    '''  </summary>
    ''' 
    '''  <remarks>
    '''  </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub frmShzKanpuMeisai_F7KeyDown() Handles Me.F7KeyDown
        ' Same pattern as F6: checks the enabled state, then inserts a row in whichever grid is
        ' active.
        Try
            '　Ｆ7キーが使用不可なら抜ける
            If Not FunctionControler.F7Enabled Then
                Exit Sub
            End If

            Select Case True
                Case Me.ActiveControl Is uclKanpuShisanMeisai
                    uclKanpuShisanMeisai.InsertRow()
                Case Me.ActiveControl Is shtYushutsuMeisai
                    ' Same argument pattern as the add call in the F6 handler, with the insert
                    ' helper.
                    ShzUICommon.InsertRow(shtYushutsuMeisai, Col_TorihikisakiName, -1, -1, -1, -1)
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' --------------------------------------------------------------------------------
    '''  <summary>
    '''       Ｆ8キーが押された時の動作を行う
    '''  </summary>
    ''' 
    '''  <remarks>
    '''  </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub frmShzKanpuMeisai_F8KeyDown() Handles Me.F8KeyDown
        ' Same pattern as F6, deleting a row instead.
        Try
            '　Ｆ8キーが使用不可なら抜ける
            If Not FunctionControler.F8Enabled Then
                Exit Sub
            End If

            Select Case True
                Case Me.ActiveControl Is uclKanpuShisanMeisai
                    uclKanpuShisanMeisai.DeleteRow()
                Case Me.ActiveControl Is shtYushutsuMeisai
                    ' Unlike add and insert, the shared delete helper also receives the user
                    ' context.
                    ShzUICommon.DeleteRow(Me.UserContext, shtYushutsuMeisai, Col_TorihikisakiName, -1, -1, -1, -1)
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' --------------------------------------------------------------------------------
    '''  <summary>
    '''       ｼﾌﾄ＋Ｆ6キーが押された時の動作を行う
    '''  </summary>
    ''' 
    '''  <remarks>
    '''  </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub frmShzKanpuMeisai_SF6KeyDown() Handles Me.SF6KeyDown
        ' Shift+F6 is captioned 明細前進 in AllControl_Enter, so True here pages forward; Shift+F7
        ' passes False to page back.
        Try
            '　ｼﾌﾄ＋Ｆ6キーが使用不可なら抜ける
            If Not FunctionControler.SF6Enabled Then
                Exit Sub
            End If

            Select Case True
                Case Me.ActiveControl Is uclKanpuShisanMeisai
                    ' The detail control pages through its own rows, while the export sheet uses
                    ' its controller's PageScroll.
                    uclKanpuShisanMeisai.PageScroll(True)
                Case Me.ActiveControl Is shtYushutsuMeisai
                    shtYushutsuMeisai.Controller.PageScroll(True)
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' --------------------------------------------------------------------------------
    '''  <summary>
    '''       ｼﾌﾄ＋Ｆ7キーが押された時の動作を行う
    '''  </summary>
    ''' 
    '''  <remarks>
    '''  </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub frmShzKanpuMeisai_SF7KeyDown() Handles Me.SF7KeyDown
        ' Mirror of Shift+F6 with the opposite direction flag.
        Try
            '　ｼﾌﾄ＋Ｆ7キーが使用不可なら抜ける
            If Not FunctionControler.SF7Enabled Then
                Exit Sub
            End If

            Select Case True
                Case Me.ActiveControl Is uclKanpuShisanMeisai
                    uclKanpuShisanMeisai.PageScroll(False)
                Case Me.ActiveControl Is shtYushutsuMeisai
                    shtYushutsuMeisai.Controller.PageScroll(False)
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' --------------------------------------------------------------------------------
    '''  <summary>
    '''       ｼﾌﾄ＋Ｆ8キーが押された時の動作を行う
    '''  </summary>
    ''' 
    '''  <remarks>
    '''  </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub frmShzKanpuMeisai_SF8KeyDown() Handles Me.SF8KeyDown
        ' Shift+F8 is captioned 行複写 in AllControl_Enter and duplicates the current row in the
        ' active grid.
        Try
            '　ｼﾌﾄ＋Ｆ8キーが使用不可なら抜ける
            If Not FunctionControler.SF8Enabled Then
                Exit Sub
            End If

            Select Case True
                Case Me.ActiveControl Is uclKanpuShisanMeisai
                    uclKanpuShisanMeisai.CopyRow()
                Case Me.ActiveControl Is shtYushutsuMeisai
                    ' Same argument pattern as the add, insert and delete helpers above.
                    ShzUICommon.CopyRow(shtYushutsuMeisai, Col_TorihikisakiName, -1, -1, -1, -1)
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' --------------------------------------------------------------------------------
    '''  <summary>
    '''       Ｆ11キーが押された時の動作を行う
    '''  </summary>
    ''' 
    '''  <remarks>
    '''  </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub frmShzKanpuMeisaiHojin_F11KeyDown() Handles Me.F11KeyDown
        ' Fills the name and address cells of the active row from the selection dialog, in either
        ' grid. The column pair depends on which grid has focus, and any other focus exits without
        ' action.
        Try
            Dim SheetControl As JalnorexSheetEx
            Dim TorihikisakiNameCol As Integer
            Dim TorihikisakiAddressCol As Integer

            '　フォーカスがあるコントロールにより処理を分岐する
            Select Case True
                Case Me.ActiveControl Is uclKanpuShisanMeisai
                    SheetControl = uclKanpuShisanMeisai.shtKanpuShisan
                    ' Inside the detail control's sheet, the name and address sit in columns 12
                    ' and 13, unlike the export sheet, which uses the Col_ constants.
                    TorihikisakiNameCol = 12
                    TorihikisakiAddressCol = 13
                Case Me.ActiveControl Is shtYushutsuMeisai
                    SheetControl = shtYushutsuMeisai
                    TorihikisakiNameCol = Col_TorihikisakiName
                    TorihikisakiAddressCol = Col_TorihikisakiAddress
                Case Else
                    Exit Sub
            End Select

            '最後の行に色変更の編集モード中の内容がある時、
            '編集モードから抜けないままガイドに遷移し、編集モード中
            '内容がガイドで選択した内容で上書きされてしまう
            '対応策：編集モードから抜けてからガイドに遷移するないしガイドの呼出をしない
            '前者は入力チェックが呼ばれる可能性があるので後者を採用
            If uclKanpuShisanMeisai.IsErrorDate Then
                ' The error check always reads the detail control, even when the export sheet is
                ' the active grid.
                Exit Sub
            End If

            '編集モードを抜ける
            SheetControl.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.StopEdit)
            ' Moving focus off the grid fires AllControl_Leave, which clears the function keys;
            ' the SheetControl.Focus call after the dialog fires AllControl_Enter and restores
            ' them. ActivePosition is still read below, so it must survive this focus change.
            Me.btnAffirmation.Focus()

            '明細のコントロールにフォーカス。今シートがスクロールするために必要
            SheetControl.Redraw = False  'ちらつき防止
            ' Records whether the address was cut, so the notice can be shown after the dialog is
            ' disposed and redraw is back on.
            Dim DetailClearFlgSave As Boolean = False  '住所クリアフラグ保持変数
            Dim frmCmmTorihikisakiSelect As New frmCmmTorihikisakiSelect  '取引先選択画面クラス

            Try
                '取引先名、住所設定
                With frmCmmTorihikisakiSelect
                    ' The current cell value is passed to the dialog with all line breaks removed.
                    ' Cr goes first, so the CrLf replace finds nothing left and Lf then clears the
                    ' rest; "A\r\nB" becomes "AB". The address line below uses the same chain.
                    .TorihikisakiName = NullReplace.NStr(SheetControl.Controller.GetDBValue(New GrapeCity.Win.ElTabelle.Position(TorihikisakiNameCol, SheetControl.ActivePosition.Row))).Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, "")
                    .TorihikisakiAddress = NullReplace.NStr(SheetControl.Controller.GetDBValue(New GrapeCity.Win.ElTabelle.Position(TorihikisakiAddressCol, SheetControl.ActivePosition.Row))).Replace(ControlChars.Cr, "").Replace(ControlChars.CrLf, "").Replace(ControlChars.Lf, "")
                End With

                ' 取引先選択&新規登録画面を表示
                FormController.Instance.ShowDialog(frmCmmTorihikisakiSelect, TreeBase, Nothing)

                'OKボタンが押された場合、【取引先名】【取引先所在地】を返す
                If Not frmCmmTorihikisakiSelect.SelectData Is Nothing Then

                    '取引先名
                    If Not frmCmmTorihikisakiSelect.SelectName Is Nothing AndAlso frmCmmTorihikisakiSelect.SelectName.Equals(String.Empty) = False Then
                        ' A selection with an empty or missing name leaves the name cell as it
                        ' was.
                        SheetControl.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(TorihikisakiNameCol, SheetControl.ActivePosition.Row), frmCmmTorihikisakiSelect.SelectName)
                    End If

                    ' The address cell is only overwritten when the dialog returns a non-empty
                    ' address.
                    If Not frmCmmTorihikisakiSelect.SelectAddress Is Nothing AndAlso frmCmmTorihikisakiSelect.SelectAddress.Equals(String.Empty) = False Then
                        '住所：取引先選択画面で改行を削除しているが、念のため
                        Dim Address As String
                        ' Strips line breaks again; CrLf is removed first here, so the single Lf
                        ' and Cr replaces only catch leftovers.
                        Address = frmCmmTorihikisakiSelect.SelectAddress.Replace(vbCrLf, String.Empty).Replace(vbLf, String.Empty).Replace(vbCr, String.Empty)
                        ' Addresses are limited by byte length, not character count. A 70-byte
                        ' address is cut to its first 60 bytes and the flag is set so the user is
                        ' told afterwards.
                        If ShzUICommon.LenB(Address) > 60 Then
                            'カット処理
                            Address = Strings.MidB(Address, 1, 60)
                            DetailClearFlgSave = True
                        End If

                        '取引先所在地
                        SheetControl.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(TorihikisakiAddressCol, SheetControl.ActivePosition.Row), Address)
                    End If
                End If
            Finally
                ' The Finally block disposes the dialog even when showing it or writing the cells
                ' throws.
                If Not frmCmmTorihikisakiSelect Is Nothing Then
                    frmCmmTorihikisakiSelect.Dispose()
                End If
            End Try

            'フォーカス再設定
            SheetControl.Redraw = True  'ちらつき防止
            ' Returning focus to the grid also re-runs AllControl_Enter, which re-enables the
            ' function keys cleared when focus moved to btnAffirmation.
            SheetControl.Focus()

            '住所クリアメッセージ表示
            If DetailClearFlgSave Then
                ' Shown only after a truncation, naming the address field as the item that was
                ' cut.
                UIUtil.ShowMessage2(Me.UserContext, "Cmm_Con_TorihikisakiJohoCutoff", "komoku", "取引先の住所(所在地)", "", "", "", "")
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F11：取引先ガイド処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "コントロールのEnter・Leave時のボタン処理"

    ''' <summary>
    ''' Attached to every control except those inside the detail control. It sets the function keys
    ''' for the two grids and scrolls the entered control, or a substitute for it, into view in
    ''' pnlTop.
    ''' </summary>
    Private Sub AllControl_Enter(ByVal sender As Object, ByVal e As System.EventArgs)

        Try
            Dim targetControl As Control
            targetControl = CType(sender, Control)

            ' Both grids get the same captions and enabled keys. Shift+F6 and Shift+F7 are only
            ' enabled when m_HojinKojinKbn is False; since Leave clears them, they stay off in the
            ' other case.
            If targetControl Is shtYushutsuMeisai OrElse targetControl Is uclKanpuShisanMeisai Then
                '*****主な輸出取引明細/主な課税資産の譲渡等の明細 *****
                FunctionControler.F6KeyText = "追加"
                FunctionControler.F7KeyText = "挿入"
                FunctionControler.F8KeyText = "削除"
                FunctionControler.SF8KeyText = "行複写"
                FunctionControler.F11KeyText = "取引先" & ControlChars.CrLf & "ガイド"
                FunctionControler.F6Enabled = True
                FunctionControler.F7Enabled = True
                FunctionControler.F8Enabled = True
                FunctionControler.SF8Enabled = True
                FunctionControler.F11Enabled = True
                If m_HojinKojinKbn = False Then
                    FunctionControler.SF6KeyText = "明細前進"
                    FunctionControler.SF7KeyText = "明細後退"
                    FunctionControler.SF6Enabled = True
                    FunctionControler.SF7Enabled = True
                End If
            ElseIf targetControl Is txtAddress Then
                ' The address box sits inside the JalnorexLine2 frame, so scrolling to the frame
                ' brings the whole box into view.
                targetControl = JalnorexLine2
            ElseIf targetControl Is chkMenzeiTorihiki OrElse targetControl Is chkSetsubiToshi _
                OrElse targetControl Is chkSonota OrElse targetControl Is txtSonota Then
                ' The four reason inputs scroll to their shared label instead, so the heading
                ' stays visible with them.
                targetControl = Me.lblKanpuShinkokuRiyu
            End If
            ' Every entered control, or the frame or label substituted above, is scrolled into
            ' view; controls that match no branch scroll to themselves.
            pnlTop.ScrollControlIntoView(targetControl)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("コントロールのEnterイベントでエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub AllControl_Leave(ByVal sender As Object, ByVal e As System.EventArgs)

        Try
            ' Only leaving one of the two grids clears the keys; other controls leave the function
            ' keys as they were.
            If sender Is shtYushutsuMeisai OrElse sender Is uclKanpuShisanMeisai Then
                '*****主な輸出取引明細 *****
                FunctionControler.F6KeyText = ""
                FunctionControler.F7KeyText = ""
                FunctionControler.F8KeyText = ""
                FunctionControler.SF6KeyText = ""
                FunctionControler.SF7KeyText = ""
                FunctionControler.SF8KeyText = ""
                FunctionControler.F11KeyText = ""
                FunctionControler.F6Enabled = False
                FunctionControler.F7Enabled = False
                FunctionControler.F8Enabled = False
                FunctionControler.SF6Enabled = False
                FunctionControler.SF7Enabled = False
                FunctionControler.SF8Enabled = False
                FunctionControler.F11Enabled = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("コントロールのLeaveイベントでエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Walks the control tree recursively, attaching or detaching the Enter/Leave handlers on each
    ''' child. Initialize calls it once with True; calling it twice with True would attach each
    ''' handler twice.
    ''' </summary>
    Private Sub SetEvent(ByVal target As Control, ByVal isSet As Boolean)
        Dim childControl As Control
        Dim extSet As Boolean
        For Each childControl In target.Controls
            If isSet Then
                AddHandler childControl.Enter, New EventHandler(AddressOf AllControl_Enter)
                AddHandler childControl.Leave, New EventHandler(AddressOf AllControl_Leave)
            Else
                ' RemoveHandler with a new delegate works because delegates compare equal when
                ' target and method match.
                RemoveHandler childControl.Enter, New EventHandler(AddressOf AllControl_Enter)
                RemoveHandler childControl.Leave, New EventHandler(AddressOf AllControl_Leave)
            End If
            extSet = True
            ' The detail control itself gets the handlers, but its children are not visited, so
            ' focus moving between its inner controls raises no Enter/Leave here.
            If TypeOf childControl Is uclShzKanpuShisanMeisai Then
                extSet = False
            End If
            If extSet Then
                SetEvent(childControl, isSet)
            End If
        Next childControl
    End Sub

#End Region

#Region "他のUserContorlからフォーカスが外れたときの制御"
    ''' <summary>
    ''' 他のUserContorlからフォーカスが外れたときの制御
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclKanpuShisanMeisai_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKanpuShisanMeisai.Leave
        Try
            ' When the detail control reports IsNextUcl as focus leaves it, the export sheet's
            ' active cell is reset to its first cell, so focus arriving in the sheet starts at the
            ' top-left.
            If uclKanpuShisanMeisai.IsNextUcl Then
                shtYushutsuMeisai.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("主な課税資産の明細のLeaveでエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "KeyDown時の動作"

    ''' <summary>
    ''' Makes Enter and Tab leave the sheet at its edges. Only the first cell (going back) and the
    ''' last cell (going forward) hand focus to a neighbouring control; elsewhere Enter moves cell
    ''' by cell.
    ''' </summary>
    Private Sub dgdYushutsuMeisai_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtYushutsuMeisai.KeyDown
        Try
            With shtYushutsuMeisai
                Select Case e.KeyCode
                    Case Keys.Enter
                        ' Ctrl+Enter is left alone by this handler.
                        If e.Control Then
                            Exit Sub
                        End If

                        If e.Shift Then
                            'Shift+Enter：最初の列の最初の行の時はTabの逆と同じ動作
                            If .ActivePosition.Row = 0 Then
                                If .ActivePosition.Column = 0 Then
                                    '前のコントロールに移すための変数初期化
                                    uclKanpuShisanMeisai.SetLastFocus()
                                    ' Before moving back, SetLastFocus is called on the detail
                                    ' control, which is the control focus returns to.
                                    Me.SelectNextControl(shtYushutsuMeisai, False, True, True, True)
                                    Exit Select
                                End If
                            End If
                            ' Anywhere other than the first cell, Shift+Enter steps to the
                            ' previous cell.
                            shtYushutsuMeisai.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.PreviousCell)
                        Else
                            '最後の行の最後の列の時はTabと同じ動作
                            If .ActivePosition.Row = .MaxRows - 1 Then
                                If .ActivePosition.Column = .MaxColumns - 1 Then
                                    Me.SelectNextControl(shtYushutsuMeisai, True, True, True, True)
                                    Exit Select
                                End If
                            End If
                            shtYushutsuMeisai.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.NextCell)
                        End If
                    ' For Tab, only the two boundary cells are handled here; other positions get
                    ' no action from this handler.
                    Case Keys.Tab
                        'Tab：シートでの動作は行わない
                        If e.Shift Then
                            '最初の列の最初の行の時は前のコントロールに移す
                            If .ActivePosition.Row = 0 Then
                                If .ActivePosition.Column = 0 Then
                                    '前のコントロールに移すための変数初期化
                                    uclKanpuShisanMeisai.SetLastFocus()
                                    ' Same backward hand-off as Shift+Enter at the first cell,
                                    ' including the SetLastFocus preparation.
                                    Me.SelectNextControl(shtYushutsuMeisai, False, True, True, True)
                                End If
                            End If
                        Else
                            '最後の行の最後の列の時は次のコントロールに移す
                            If .ActivePosition.Row = .MaxRows - 1 Then
                                If .ActivePosition.Column = .MaxColumns - 1 Then
                                    ' Same forward hand-off as Enter at the last cell.
                                    Me.SelectNextControl(shtYushutsuMeisai, True, True, True, True)
                                End If
                            End If
                        End If
                End Select
            End With
        Catch ex As Exception
            UIUtil.ShowErrorMessage("主な輸出取引明細のKeyDownでエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub txtBankName_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtBankName.KeyExit
        Try
            '銀行名でShift+Tab、ESCが押された時
            If e.Key = GrapeCity.Win.Input.ExitKeys.Escape OrElse _
                e.Key = GrapeCity.Win.Input.ExitKeys.ShiftTab Then
                ' Position takes column then row, so this selects the sheet's bottom-right cell;
                ' leaving the bank name backwards therefore lands on the last export cell.
                shtYushutsuMeisai.ActivePosition = New GrapeCity.Win.ElTabelle.Position(shtYushutsuMeisai.MaxColumns - 1, shtYushutsuMeisai.MaxRows - 1)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("銀行名のKeyExitでエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "Processコマンドキー"

    ''' <summary>
    ''' Intercepts keys before the focused control sees them. Returning True consumes the key; any
    ''' other key goes to the base implementation.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Try
            Select Case True
                Case Me.ActiveControl Is cboKazeiShisanZei
                    If keyData = Keys.Tab Then
                        ' Tab from the tax-basis combo prepares the detail control with
                        ' SetFirstFocus, then moves focus forward and consumes the key, so the
                        ' combo's own Tab handling is skipped.
                        uclKanpuShisanMeisai.SetFirstFocus()
                        Me.SelectNextControl(cboKazeiShisanZei, True, True, True, True)
                        Return True
                    End If
                Case Me.ActiveControl Is txtkozaNumber
                    '数字入力時に全角入力できないように
                    Select Case keyData
                        ' On the account number box these keys are swallowed: numpad plus and
                        ' decimal, Shift+4, Shift+5, comma, the pipe key, period and Shift+the
                        ' plus key. Returning True discards them.
                        Case Keys.Add, Keys.Decimal, Keys.D4 Or Keys.Shift, Keys.D5 Or Keys.Shift, Keys.Oemcomma, Keys.OemPipe, Keys.OemPeriod, Keys.Oemplus Or Keys.Shift
                            '処理なし
                            Return True
                    End Select
            End Select
            ' Unmatched keys, and matched controls with other keys, fall through to the base
            ' class.
            Return MyBase.ProcessCmdKey(msg, keyData)
        Catch ex As Exception
            ' After an exception the function ends without a Return, so it yields False and the
            ' key is reported as not handled.
            UIUtil.ShowErrorMessage("ProcessCmdKeyでエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Function

#End Region

#Region "主な課税資産の譲渡等の税選択"
    Private Sub cboKazeiShisanZei_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles cboKazeiShisanZei.KeyExit
        Try
            ' Tab leaving the combo through its KeyExit event also calls SetFirstFocus, matching
            ' the ProcessCmdKey Tab path.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then
                uclKanpuShisanMeisai.SetFirstFocus()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("主な課税資産の譲渡等の税選択のKeyExitでエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "主な輸出取引明細のマウスホイールイベント"
    Private Sub shtYushutsuMeisai_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles shtYushutsuMeisai.MouseWheel
        Try
            ' Wheel scrolling of the export sheet is delegated to the shared helper, with the
            ' sheet as sender and the raw wheel delta.
            UIUtil.MouseWheelScroll(sender, e.Delta)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("主な輸出取引明細のマウスホイールイベントでエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

End Class
