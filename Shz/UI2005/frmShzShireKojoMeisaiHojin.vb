' Code-behind for a tree page holding up to ten numbered rows of purchase details. Initialize sets
' up the date controls and input modes, then runs ExecAutoCalc and ShowData, and sets three tax
' labels. Those labels depend on the client's consumption-tax method, and, when a "Zai" subsystem
' context is found, on a basic-info data set loaded by reflection. SetData writes form values into
' the shared m_CommonDS: one header row in T_ShzShiireKojoHojin and ten rows in
' T_ShzMainKazeiShiire, creating any row that is missing. Both methods rethrow any exception to
' their caller.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class frmShzShireKojoMeisaiHojin
    Inherits frmShzTreePageBase

#Region " IShzTreePage メンバ "

#Region "初期表示"

    ''' <summary>初期表示処理</summary>
    ''' <remarks>初期表示処理を行います。</remarks>
    Protected Overrides Sub Initialize()

        ' The year, month and day labels of all ten acquisition-date controls get the same
        ' RGB(241, 239, 226) background, so every date row looks alike.
        Try
            '和暦日付コントロール初期化処理
            Me.txtShutokuNengappi1.lblYear.BackColor = Color.FromArgb(241, 239, 226)
            Me.txtShutokuNengappi1.lblMonth.BackColor = Color.FromArgb(241, 239, 226)
            Me.txtShutokuNengappi1.lblDay.BackColor = Color.FromArgb(241, 239, 226)
            Me.txtShutokuNengappi2.lblYear.BackColor = Color.FromArgb(241, 239, 226)
            Me.txtShutokuNengappi2.lblMonth.BackColor = Color.FromArgb(241, 239, 226)
            Me.txtShutokuNengappi2.lblDay.BackColor = Color.FromArgb(241, 239, 226)
            Me.txtShutokuNengappi3.lblYear.BackColor = Color.FromArgb(241, 239, 226)
            Me.txtShutokuNengappi3.lblMonth.BackColor = Color.FromArgb(241, 239, 226)
            Me.txtShutokuNengappi3.lblDay.BackColor = Color.FromArgb(241, 239, 226)
            Me.txtShutokuNengappi4.lblYear.BackColor = Color.FromArgb(241, 239, 226)
            Me.txtShutokuNengappi4.lblMonth.BackColor = Color.FromArgb(241, 239, 226)
            Me.txtShutokuNengappi4.lblDay.BackColor = Color.FromArgb(241, 239, 226)
            Me.txtShutokuNengappi5.lblYear.BackColor = Color.FromArgb(241, 239, 226)
            Me.txtShutokuNengappi5.lblMonth.BackColor = Color.FromArgb(241, 239, 226)
            Me.txtShutokuNengappi5.lblDay.BackColor = Color.FromArgb(241, 239, 226)
            Me.txtShutokuNengappi6.lblYear.BackColor = Color.FromArgb(241, 239, 226)
            Me.txtShutokuNengappi6.lblMonth.BackColor = Color.FromArgb(241, 239, 226)
            Me.txtShutokuNengappi6.lblDay.BackColor = Color.FromArgb(241, 239, 226)
            Me.txtShutokuNengappi7.lblYear.BackColor = Color.FromArgb(241, 239, 226)
            Me.txtShutokuNengappi7.lblMonth.BackColor = Color.FromArgb(241, 239, 226)
            Me.txtShutokuNengappi7.lblDay.BackColor = Color.FromArgb(241, 239, 226)
            Me.txtShutokuNengappi8.lblYear.BackColor = Color.FromArgb(241, 239, 226)
            Me.txtShutokuNengappi8.lblMonth.BackColor = Color.FromArgb(241, 239, 226)
            Me.txtShutokuNengappi8.lblDay.BackColor = Color.FromArgb(241, 239, 226)
            Me.txtShutokuNengappi9.lblYear.BackColor = Color.FromArgb(241, 239, 226)
            Me.txtShutokuNengappi9.lblMonth.BackColor = Color.FromArgb(241, 239, 226)
            Me.txtShutokuNengappi9.lblDay.BackColor = Color.FromArgb(241, 239, 226)
            Me.txtShutokuNengappi10.lblYear.BackColor = Color.FromArgb(241, 239, 226)
            Me.txtShutokuNengappi10.lblMonth.BackColor = Color.FromArgb(241, 239, 226)
            Me.txtShutokuNengappi10.lblDay.BackColor = Color.FromArgb(241, 239, 226)

            ' Text fields that take Japanese text switch the IME to hiragana when focused: the
            ' "other" field, plus the asset kind, partner name and partner address fields of each
            ' of the ten rows.
            Me.txtSonota.ImeMode = Windows.Forms.ImeMode.Hiragana
            Me.txtShisanShurui1.ImeMode = Windows.Forms.ImeMode.Hiragana
            Me.txtTorihikisakiShimei1.ImeMode = Windows.Forms.ImeMode.Hiragana
            Me.txtTorihikisakiAddress1.ImeMode = Windows.Forms.ImeMode.Hiragana
            Me.txtShisanShurui2.ImeMode = Windows.Forms.ImeMode.Hiragana
            Me.txtTorihikisakiShimei2.ImeMode = Windows.Forms.ImeMode.Hiragana
            Me.txtTorihikisakiAddress2.ImeMode = Windows.Forms.ImeMode.Hiragana
            Me.txtShisanShurui3.ImeMode = Windows.Forms.ImeMode.Hiragana
            Me.txtTorihikisakiShimei3.ImeMode = Windows.Forms.ImeMode.Hiragana
            Me.txtTorihikisakiAddress3.ImeMode = Windows.Forms.ImeMode.Hiragana
            Me.txtShisanShurui4.ImeMode = Windows.Forms.ImeMode.Hiragana
            Me.txtTorihikisakiShimei4.ImeMode = Windows.Forms.ImeMode.Hiragana
            Me.txtTorihikisakiAddress4.ImeMode = Windows.Forms.ImeMode.Hiragana
            Me.txtShisanShurui5.ImeMode = Windows.Forms.ImeMode.Hiragana
            Me.txtTorihikisakiShimei5.ImeMode = Windows.Forms.ImeMode.Hiragana
            Me.txtTorihikisakiAddress5.ImeMode = Windows.Forms.ImeMode.Hiragana
            Me.txtShisanShurui6.ImeMode = Windows.Forms.ImeMode.Hiragana
            Me.txtTorihikisakiShimei6.ImeMode = Windows.Forms.ImeMode.Hiragana
            Me.txtTorihikisakiAddress6.ImeMode = Windows.Forms.ImeMode.Hiragana
            Me.txtShisanShurui7.ImeMode = Windows.Forms.ImeMode.Hiragana
            Me.txtTorihikisakiShimei7.ImeMode = Windows.Forms.ImeMode.Hiragana
            Me.txtTorihikisakiAddress7.ImeMode = Windows.Forms.ImeMode.Hiragana
            Me.txtShisanShurui8.ImeMode = Windows.Forms.ImeMode.Hiragana
            Me.txtTorihikisakiShimei8.ImeMode = Windows.Forms.ImeMode.Hiragana
            Me.txtTorihikisakiAddress8.ImeMode = Windows.Forms.ImeMode.Hiragana
            Me.txtShisanShurui9.ImeMode = Windows.Forms.ImeMode.Hiragana
            Me.txtTorihikisakiShimei9.ImeMode = Windows.Forms.ImeMode.Hiragana
            Me.txtTorihikisakiAddress9.ImeMode = Windows.Forms.ImeMode.Hiragana
            Me.txtShisanShurui10.ImeMode = Windows.Forms.ImeMode.Hiragana
            Me.txtTorihikisakiShimei10.ImeMode = Windows.Forms.ImeMode.Hiragana
            Me.txtTorihikisakiAddress10.ImeMode = Windows.Forms.ImeMode.Hiragana

            'その他計算処理・データセット
            ExecAutoCalc()
            ' The guide text and tax labels are set after ShowData, so ShowData does not decide
            ' what those labels finally show.
            ShowData()

            '固定ガイド内容セット
            Me.lblKoteiGuide.Text = CType(Me.ParentForm, frmShzTreeInputBase).FixGuideData.GetGuideinfo(Me.Name)

            '個別消費税設定
            Dim workUserContext As UserContextData = Nothing
            ' The "Zai" subsystem lookup gets the result of Copy2NewUserContext, not
            ' Me.UserContext itself.
            workUserContext = FormController.Instance.Copy2NewUserContext(Me.UserContext)
            workUserContext = (New Framework.UI.ServiceGateway.FwkKomonsakiUtilLogicGW).GetSubSystemUserContextbyJigyoNendoisMatch(workUserContext, "Zai")

            ' With no subsystem context, the labels come only from the client's ShohizeiShoriHoho:
            ' "1" or "2" shows tax-included, and any other value shows tax-excluded. Row 0 of
            ' M_CmmKomonsakiInfo must exist in both branches.
            If IsNothing(workUserContext) Then
                '共通設定の取得
                If Me.m_CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0).ShohizeiShoriHoho = "1" OrElse Me.m_CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0).ShohizeiShoriHoho = "2" Then
                    ' The three labels always change together, so they never disagree.
                    Me.lblZeikomiZeinuki1.Text = "（ 税込 ）"
                    Me.lblZeikomiZeinuki2.Text = "（ 税込 ）"
                    Me.lblZeikomiZeinuki3.Text = "（ 税込 ）"
                Else
                    Me.lblZeikomiZeinuki1.Text = "（ 税抜 ）"
                    Me.lblZeikomiZeinuki2.Text = "（ 税抜 ）"
                    Me.lblZeikomiZeinuki3.Text = "（ 税抜 ）"
                End If
            Else
                '固定資産の税込・税抜設定取得(非課税は別)
                Dim cls As Object = InstanceUtil.CreateInstance("Zai.Fw.UI.ServiceGateway.dll", "ZaiFwBasicInfoLogicGW")
                ' The logic class is created by assembly and class name through InstanceUtil. A
                ' result that is not a DataSet makes DirectCast throw, and that exception is
                ' rethrown by the Catch.
                Dim ds As DataSet = DirectCast(InstanceUtil.ExcuteInstanceMethod(cls, "GetBasicInfoData", workUserContext), DataSet)
                ' A missing data set, one with no tables, or one whose first table is empty leaves
                ' all three labels blank instead of guessing a tax mode.
                If IsNothing(ds) OrElse ds.Tables.Count = 0 OrElse ds.Tables(0).Rows.Count = 0 Then
                    Me.lblZeikomiZeinuki1.Text = String.Empty
                    Me.lblZeikomiZeinuki2.Text = String.Empty
                    Me.lblZeikomiZeinuki3.Text = String.Empty
                Else

                    ' Tax-included needs both conditions: ShohizeiShoriHoho "1" or "2", and
                    ' DirectDebitKbn "0" in the first row. For example, method "1" with
                    ' DirectDebitKbn "1", or method "3" with any DirectDebitKbn, falls through to
                    ' tax-excluded.
                    If Me.m_CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0).ShohizeiShoriHoho = "1" OrElse Me.m_CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0).ShohizeiShoriHoho = "2" Then
                        ' NStr is applied before comparing, so a DBNull DirectDebitKbn is not
                        ' compared directly.
                        If NullReplace.NStr(ds.Tables(0).Rows(0)("DirectDebitKbn")) = "0" Then
                            Me.lblZeikomiZeinuki1.Text = "（ 税込 ）"
                            Me.lblZeikomiZeinuki2.Text = "（ 税込 ）"
                            Me.lblZeikomiZeinuki3.Text = "（ 税込 ）"
                            ' Exit Sub leaves Initialize here so the tax-excluded assignments
                            ' below cannot overwrite the tax-included labels. Because it is the
                            ' last step of the method, nothing else is skipped.
                            Exit Sub
                        End If
                    End If
                    ' Reached in every other case where the data set has rows.
                    Me.lblZeikomiZeinuki1.Text = "（ 税抜 ）"
                    Me.lblZeikomiZeinuki2.Text = "（ 税抜 ）"
                    Me.lblZeikomiZeinuki3.Text = "（ 税抜 ）"
                End If
            End If

        Catch ex As Exception
            '処理終了
            Throw ex
        End Try

    End Sub

#End Region

#Region "データセット(DB書き込み用)"

    ''' <summary>フォームからデータクラスへのセット処理</summary>
    ''' <remarks>フォームからデータクラスへのセット</remarks>
    Friend Overrides Sub SetData()

        ' Any exception thrown while filling rows is rethrown. Rows already added to m_CommonDS
        ' before the failure stay there.
        Try

            '仕入控除（法人）データクラス生成
            Dim workShzShiireKojoHojinData As New ShzShiireKojoHojinData
            ' From here the variable refers to the data set inside m_CommonDS, so the rows added
            ' or changed below go straight into the shared data.
            workShzShiireKojoHojinData = m_CommonDS.ShzShiireKojoHojinData

            '仕入控除（法人）にデータが無い場合は新規生成
            Dim shiireKojoHojinRow As ShzShiireKojoHojinData.T_ShzShiireKojoHojinRow
            ' Only row 0 is ever used. An empty table gets one new row keyed by office and client
            ' IDs; otherwise the first existing row is overwritten.
            If workShzShiireKojoHojinData.T_ShzShiireKojoHojin.Count = 0 Then
                '新規行生成
                shiireKojoHojinRow = workShzShiireKojoHojinData.T_ShzShiireKojoHojin.NewT_ShzShiireKojoHojinRow
                ' The key columns are set only on a new row; an existing row keeps the key values
                ' it already has.
                shiireKojoHojinRow.JimushoID = Me.m_UserContext.JimushoID
                shiireKojoHojinRow.NaibuID = Me.m_UserContext.Komonsaki.NaibuID

                'データテーブルに新規行追加
                workShzShiireKojoHojinData.T_ShzShiireKojoHojin.AddT_ShzShiireKojoHojinRow(shiireKojoHojinRow)
            Else
                '既存存在する行を参照
                shiireKojoHojinRow = workShzShiireKojoHojinData.T_ShzShiireKojoHojin(0)
            End If

            '仕入控除（法人）行クラスへの書き込み
            shiireKojoHojinRow = SetShiireKojoHojinRowData(shiireKojoHojinRow)

            '課税仕入行書き込み
            Dim workMainKazeiShiireData As ShzMainKazeiShiireData = m_CommonDS.ShzMainKazeiShiireData
            ' Rows are matched by position, not by key. Table row i receives form row i + 1, so
            ' the table's existing order must follow the form's row numbering.
            Dim workMainKazeiShiireRow As ShzMainKazeiShiireData.T_ShzMainKazeiShiireRow
            ' Each new row is appended, which raises Count by one, so appending continues in
            ' order. For example, with 3 existing rows, i = 0 to 2 update rows 1 to 3, and i = 3
            ' to 9 create rows 4 to 10, for ten in all. A table that already has more than ten
            ' rows keeps its extra rows unchanged.
            For i As Integer = 0 To 9
                '課税仕入データに存在しない場合は新規生成
                If ((i + 1) > workMainKazeiShiireData.T_ShzMainKazeiShiire.Count) Then
                    '新規行生成
                    workMainKazeiShiireRow = workMainKazeiShiireData.T_ShzMainKazeiShiire.NewT_ShzMainKazeiShiireRow

                    '行クラスへの値セット
                    workMainKazeiShiireRow = SetMainKazeiShiireRowData(workMainKazeiShiireRow, i + 1)

                    'データテーブルに新規行追加
                    workMainKazeiShiireData.T_ShzMainKazeiShiire.AddT_ShzMainKazeiShiireRow(workMainKazeiShiireRow)
                Else
                    '既存行を参照
                    workMainKazeiShiireRow = workMainKazeiShiireData.T_ShzMainKazeiShiire(i)

                    '行クラスへの値セット
                    workMainKazeiShiireRow = SetMainKazeiShiireRowData(workMainKazeiShiireRow, i + 1)

                End If

            Next

        Catch ex As Exception
            '処理終了
            Throw ex
        End Try

    End Sub

#End Region

#End Region

End Class
