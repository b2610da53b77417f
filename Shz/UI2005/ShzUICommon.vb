Imports GrapeCity.Win.ElTabelle
Imports Infragistics.Win.UltraWinTree
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports FwkDateUtil = Jalnorex.Ixvorio.Framework.Library.DateUtil
Imports FwkMyNumber = Jalnorex.Ixvorio.Framework.Data.MyNumber
Imports FwkJapaneseEra = Jalnorex.Ixvorio.Framework.Library.JapaneseEra

''' <summary>
''' 消費税画面の共通処理（入力欄への値の設定・取得、メッセージ、ツリー、帳票出力の番号と提出日、
''' 課税売上高のチェック、明細シートの行操作と日付）
''' </summary>
Public NotInheritable Class ShzUICommon

    ''' <summary>
    ''' The constructor is private and every member is Shared, so the class is only ever used
    ''' through its static methods and is never instantiated.
    ''' </summary>
    Private Sub New()
    End Sub

#Region "定数"

    ''' <summary>番号（個人番号・法人番号）を申告書に記載する課税期間の開始日（平成28年1月1日）</summary>
    Private Shared ReadOnly NumberStartDate As New Date(2016, 1, 1)

    ''' <summary>中小事業者の税額計算の特例（平成28年改正法附則38条・39条）の対象期間の初日</summary>
    Private Shared ReadOnly TokureiStartDate As New Date(2019, 10, 1)
    ''' <summary>軽減売上割合の特例（附則38条1項）の対象期間の末日</summary>
    Private Shared ReadOnly Tokurei38_1EndDate As New Date(2023, 9, 30)
    ''' <summary>小売等軽減仕入割合・小売等軽減売上割合の特例（附則38条2項・39条1項）の対象期間の末日</summary>
    Private Shared ReadOnly Tokurei38_2EndDate As New Date(2020, 9, 30)

    ''' <summary>控除税額の計算方法：全額控除</summary>
    Private Const KoujoZengaku As String = "3"

    ''' <summary>申告書様式区分ごとの名称</summary>
    Private Shared ReadOnly YoshikiNames As String() = { _
        "平成9年4月改正様式", "平成26年4月改正様式", "平成27年4月改正様式", "平成27年10月改正様式", _
        "令和元年10月改正様式", "令和2年4月改正様式", "令和5年10月改正様式"}

#End Region

#Region "入力欄"

    ''' <summary>
    ''' 数値入力欄にデータベースの値を表示します（DBNull・Nothing は空欄）。
    ''' </summary>
    ''' <param name="editor">数値入力欄</param>
    ''' <param name="value">値</param>
    Public Shared Sub SetValue(ByVal editor As JalnorexNumericEditor, ByVal value As Object)
        editor.DBValue = value
    End Sub

    ''' <summary>
    ''' コンボで選ばれている項目の値を返します（未選択のときは DBNull）。
    ''' </summary>
    Public Shared Function GetSelectedComboValue(ByVal combo As JalnorexComboEditor) As Object
        ' A combo with nothing selected yields DBNull rather than Nothing, so the result can be
        ' written straight into a DataRow column.
        If combo.SelectedItem Is Nothing Then Return DBNull.Value
        Return combo.SelectedItem.Value
    End Function

    ''' <summary>
    ''' 値の一致する項目をコンボで選びます（DBNull・Nothing・一致なしは未選択）。
    ''' </summary>
    Public Shared Sub SelectComboBoxItem(ByVal combo As JalnorexComboEditor, ByVal value As Object)
        ' Nothing and DBNull are handled before the search, so either one always clears the
        ' selection.
        If value Is Nothing OrElse IsDBNull(value) Then
            combo.SelectedIndex = -1
            Return
        End If
        ' The search matches item values, not displayed text, so a stored code selects the item
        ' that carries it.
        combo.SelectedIndex = combo.FindObject(value, -1, GrapeCity.Win.Input.TargetMember.Value)
    End Sub

    ''' <summary>
    ''' ページ内のスクロールするパネルをすべて先頭の位置に戻します。
    ''' </summary>
    ''' <param name="page">ページ</param>
    Public Shared Sub SetPanelScrollPosition(ByVal page As Control)
        ' Recursion stops at a null control. Children are always visited, so panels nested inside
        ' other controls are reset as well, whether or not their parent scrolls.
        If page Is Nothing Then Return
        For Each child As Control In page.Controls
            Dim panel As ScrollableControl = TryCast(child, ScrollableControl)
            ' Only controls with AutoScroll turned on are moved. Other ScrollableControl children
            ' keep their position.
            If panel IsNot Nothing AndAlso panel.AutoScroll Then
                panel.AutoScrollPosition = New Point(0, 0)
            End If
            SetPanelScrollPosition(child)
        Next
    End Sub

    ''' <summary>
    ''' 日付入力欄に値を表示し、参照だけにします。
    ''' </summary>
    Public Shared Sub SetReadOnlyDateTimeEditer2(ByVal editor As JalnorexDateTimeEditor2, ByVal value As Object)
        editor.DBValue = value
        ' Both entry points go through SetDateTimeEditer2ReadOnly, so they lock the same four
        ' combos.
        SetDateTimeEditer2ReadOnly(editor)
    End Sub

    ''' <summary>
    ''' 日付入力欄を参照だけにします（元号・年・月・日は入力もフォーカスの移動もできません）。
    ''' </summary>
    Public Shared Sub SetDateTimeEditer2ReadOnly(ByVal editor As JalnorexDateTimeEditor2)
        ' The era, year, month and day combos are each disabled and taken out of the tab order.
        For Each combo As JalnorexComboEditor In New JalnorexComboEditor() {editor.cmbEra, editor.cmbYear, editor.cmbMonth, editor.cmbDay}
            combo.Enabled = False
            combo.TabStop = False
        Next
        ' The outer editor also leaves the tab order, so Tab skips the whole date field.
        editor.TabStop = False
    End Sub

#End Region

#Region "メッセージ"

    ''' <summary>
    ''' メッセージマスタの確認メッセージを表示します。
    ''' </summary>
    ''' <param name="owner">画面（ユーザーコンテキストを持つ画面、またはその上のコントロール）</param>
    ''' <param name="messageID">メッセージID</param>
    ''' <param name="key">置換キー（メッセージ中の {キー}）</param>
    ''' <param name="value">置換値</param>
    Public Shared Function ShowConfirmMessage(ByVal owner As Control, ByVal messageID As String, _
                                              ByVal key As String, ByVal value As String) As DialogResult
        ' UserContextOf can return Nothing when owner is not on a FormBase. That value is passed
        ' on to UIUtil.ShowMessage as it is.
        Return UIUtil.ShowMessage(UserContextOf(owner), messageID, key, value)
    End Function

    ''' <summary>
    ''' メッセージマスタのエラーメッセージを表示します。
    ''' </summary>
    Public Shared Function ShowErrorMessage(ByVal owner As Control, ByVal messageID As String) As DialogResult
        ' This uses the same context lookup as ShowConfirmMessage, but with no placeholder
        ' replacement.
        Return UIUtil.ShowMessage(UserContextOf(owner), messageID)
    End Function

    ''' <summary>
    ''' 画面のユーザーコンテキスト（コントロールのときはそれを置いた画面のもの）
    ''' </summary>
    Private Shared Function UserContextOf(ByVal owner As Control) As UserContextData
        ' A FormBase passed in directly is used as it is. Any other control is resolved through
        ' FindForm, which returns the form that hosts it.
        Dim form As FormBase = TryCast(owner, FormBase)
        If form Is Nothing AndAlso owner IsNot Nothing Then form = TryCast(owner.FindForm(), FormBase)
        ' Nothing comes back when owner is Nothing, is not on a form, or sits on a form that is
        ' not a FormBase.
        If form Is Nothing Then Return Nothing
        Return form.UserContext
    End Function

    ''' <summary>
    ''' 選ばれている申告書様式が顧問先の事業年度に合う様式と違うとき、様式確認メッセージを
    ''' 「今後表示しない」のチェックボックス付きで表示します。
    ''' </summary>
    ''' <param name="yoshikiKbn">申告書様式区分</param>
    ''' <param name="kazeiKbn">課税区分</param>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>表示した結果（表示するメッセージがないときは Nothing）</returns>
    Public Shared Function CheckShinkokushoYosihikiSelect(ByVal yoshikiKbn As String, ByVal kazeiKbn As String, _
                                                          ByVal userContext As UserContextData) As MessageInfoResultData
        ' The expected form code comes from the client's fiscal year bounds. When it matches the
        ' chosen code, the method returns Nothing and the caller shows no dialog.
        Dim expected As String = GetYoshikiKbnOfNendo(userContext.Komonsaki.FromJigyoNendo, userContext.Komonsaki.ToJigyoNendo)
        If expected.Equals(yoshikiKbn) Then Return Nothing

        ' The message gets two replacements: Yoshiki takes the name of the chosen form and
        ' Tekisetsu the name of the expected one. Both names are built with fuhyoKbn "0", no
        ' version and no ２割特例 suffix, so they differ only in era and taxation type.
        Dim info As MessageInfoData = New FwkMessageInfoLogicGW().GetMessageInfo(userContext, "Shz_War_YoshikiSelect", _
            "Yoshiki", GetShinkokushoYoshiName(yoshikiKbn, kazeiKbn, "0", String.Empty, False), _
            "Tekisetsu", GetShinkokushoYoshiName(expected, kazeiKbn, "0", String.Empty, False), String.Empty, String.Empty)
        ' Using disposes the dialog after its result is read. An empty title from the message
        ' master falls back to the fixed 警告 caption.
        Using dlg As New CheckMessageForm(info.MessageContents, If(String.IsNullOrEmpty(info.MessageTitle), "警告", info.MessageTitle))
            Dim result As New MessageInfoResultData
            ' The active form is the owner, and StartPosition is CenterParent, so the dialog
            ' centres over that window.
            result.DialogResult = dlg.ShowDialog(Form.ActiveForm)
            ' IsChecked is read after ShowDialog returns but before disposal. This is how the
            ' caller learns whether the user asked not to see the message again.
            result.IsCheckBox = dlg.IsChecked
            Return result
        End Using
    End Function

    ''' <summary>
    ''' 事業年度に合う申告書様式区分（課税期間の末日・初日で決まります）
    ''' </summary>
    Private Shared Function GetYoshikiKbnOfNendo(ByVal fromNendo As Date, ByVal toNendo As Date) As String
        ' The tests run from the newest threshold to the oldest, and the first one the year end
        ' reaches decides the code. For example, a year ending between the "3" and "4" thresholds
        ' gives "3".
        If toNendo >= New Date(2023, 10, 1) Then Return "6"
        If toNendo >= New Date(2020, 4, 1) Then Return "5"
        If toNendo >= New Date(2019, 10, 1) Then Return "4"
        If toNendo >= New Date(2015, 10, 1) Then Return "3"
        ' Unlike the other tests, this one uses the start of the year. A year that ends before the
        ' "3" threshold but starts on or after this date gets "2". One that starts earlier falls
        ' through to the end-date test for "1".
        If fromNendo >= New Date(2015, 4, 1) Then Return "2"
        If toNendo >= New Date(2014, 4, 1) Then Return "1"
        ' Years that end before every threshold get "0", the oldest form.
        Return "0"
    End Function

    ''' <summary>
    ''' 申告書様式の名称（改正様式・一般用／簡易課税用・付表の組・２割特例）
    ''' </summary>
    ''' <param name="yoshikiKbn">申告書様式区分</param>
    ''' <param name="kazeiKbn">課税区分（1 が簡易課税）</param>
    ''' <param name="fuhyoKbn">付表様式区分</param>
    ''' <param name="yoshiki2Kbn">申告書様式2区分（令和2年4月改正様式のとき、申告書の版：0 が令和2年4月、1 が令和4年4月）</param>
    ''' <param name="isNiwaritokurei">２割特例を適用するか</param>
    Public Shared Function GetShinkokushoYoshiName(ByVal yoshikiKbn As String, ByVal kazeiKbn As String, ByVal fuhyoKbn As String, _
                                                   ByVal yoshiki2Kbn As String, ByVal isNiwaritokurei As Boolean) As String
        ' When parsing fails, TryParse leaves index at 0, so the version tests below treat an
        ' unparsable code like "0".
        Dim index As Integer
        Dim name As String = String.Empty
        ' A code outside YoshikiNames leaves the era part empty, but the taxation type and the
        ' suffixes are still appended.
        If Integer.TryParse(yoshikiKbn, index) AndAlso index >= 0 AndAlso index < YoshikiNames.Length Then
            name = YoshikiNames(index)
        End If
        ' Only "1" counts as simplified taxation. Any other value, including an empty one, names
        ' the general form.
        Dim isKani As Boolean = "1".Equals(kazeiKbn)
        name &= If(isKani, "　簡易課税用", "　一般用")
        If "1".Equals(fuhyoKbn) Then
            ' From code "4" onward, fuhyoKbn "1" adds the old-rate suffix. Earlier codes name the
            ' pair of attached tables instead.
            If index >= 4 Then
                name &= "（旧税率あり）"
            Else
                name &= If(isKani, "（付表4・付表5-(2)）", "（付表1・付表2-(2)）")
            End If
        End If
        ' The edition suffix applies only to code "5". Here "0" picks the earlier edition and any
        ' other non-empty value picks the later one.
        If Not String.IsNullOrEmpty(yoshiki2Kbn) AndAlso index = 5 Then
            name &= "（" & If("0".Equals(yoshiki2Kbn), "令和2年4月", "令和4年4月") & "版）"
        End If
        ' The ２割特例 suffix always comes last.
        If isNiwaritokurei Then name &= "（２割特例）"
        Return name
    End Function

    ''' <summary>
    ''' 仕入控除の按分方法の名称（メッセージの {Keisan} に入れます）
    ''' </summary>
    Public Shared Function GetShirekojoAnbunKbnName(ByVal komonsakiInfoData As ShzKomonsakiInfoData) As String
        ' Only the first client row is read, so the table must hold at least one row. A True flag
        ' names 個別対応方式.
        If komonsakiInfoData.M_CmmKomonsakiInfo(0).ShirekojoAnbunKbn Then
            Return "個別対応方式"
        End If
        Return "一括比例配分方式"
    End Function

    ''' <summary>
    ''' チェックボックス付きのメッセージ画面
    ''' </summary>
    Private NotInheritable Class CheckMessageForm
        Inherits Form

        ''' <summary>
        ''' The check box is kept in a field so IsChecked can read it after the dialog has closed.
        ''' </summary>
        Private ReadOnly m_Check As New CheckBox

        Public Sub New(ByVal message As String, ByVal caption As String)
            Text = caption
            ' The fixed dialog border and the missing maximise and minimise boxes keep the
            ' hard-coded layout below from being resized.
            FormBorderStyle = FormBorderStyle.FixedDialog
            MaximizeBox = False
            MinimizeBox = False
            StartPosition = FormStartPosition.CenterParent
            ' The layout uses fixed pixels: a 396 by 90 label on top, the check box under it, and
            ' the two buttons in the bottom right corner.
            ClientSize = New Size(420, 170)

            Dim lbl As New Label
            lbl.Text = message
            lbl.Location = New Point(12, 12)
            lbl.Size = New Size(396, 90)

            m_Check.Text = "今後このメッセージを表示しない"
            m_Check.Location = New Point(12, 108)
            m_Check.AutoSize = True

            ' はい（様式を選び直す）はメニューが帳表様式選択を開く
            Dim yes As New Button
            yes.Text = "はい"
            ' Setting DialogResult on each button closes the dialog on click and makes ShowDialog
            ' return Yes or No without any handler.
            yes.DialogResult = DialogResult.Yes
            yes.Location = New Point(252, 134)
            ' Enter triggers はい.
            AcceptButton = yes
            Dim no As New Button
            no.Text = "いいえ"
            no.DialogResult = DialogResult.No
            no.Location = New Point(332, 134)
            ' Esc triggers いいえ.
            CancelButton = no

            ' The controls are added in one call. They belong to the form's Controls collection
            ' and are disposed with the form.
            Controls.AddRange(New Control() {lbl, m_Check, yes, no})
        End Sub

        ''' <summary>「今後表示しない」がチェックされたか</summary>
        Public ReadOnly Property IsChecked() As Boolean
            Get
                Return m_Check.Checked
            End Get
        End Property

    End Class

#End Region

#Region "ツリー"

    ''' <summary>
    ''' キーが一覧にあるツリーのノードにチェックを入れます（ないキーは読み飛ばします）。
    ''' </summary>
    Public Shared Sub CheckTreeNode(ByVal tree As UltraTree, ByVal nodeKeys As IEnumerable(Of String))
        ' Keys are looked up one at a time, and keys with no node are skipped. Nodes are only ever
        ' checked, never unchecked, so existing checks stay as they are.
        For Each key As String In nodeKeys
            Dim node As UltraTreeNode = tree.GetNodeByKey(key)
            If node IsNot Nothing Then node.CheckedState = CheckState.Checked
        Next
    End Sub

#End Region

#Region "帳票出力（番号・提出日）"

    ''' <summary>
    ''' 申告書に記載する番号（法人番号・個人番号）のある顧問先の件数を返します。
    ''' 課税期間が番号の記載を始めた日（平成28年1月1日）より前に始まるときは 0 です。
    ''' </summary>
    ''' <param name="ds">出力データ（M_CmmKomonsakiInfo と申告書のテーブルを持つ）</param>
    Public Shared Function CheckOutputHojinNumber(ByVal ds As DataSet) As Integer
        ' With no DataSet or no client table there is nothing to count, so the result is 0.
        If ds Is Nothing OrElse Not ds.Tables.Contains("M_CmmKomonsakiInfo") Then Return 0

        ' The start date is the first non-deleted, non-null FromKazeiKikan in any table whose name
        ' contains Shinkokusho.
        Dim fromKazeiKikan As Object = GetFromKazeiKikan(ds)
        ' A period starting before NumberStartDate never carries a number. If no start date is
        ' found, this test is skipped and the rows are counted anyway.
        If IsDate(fromKazeiKikan) AndAlso CDate(fromKazeiKikan) < NumberStartDate Then Return 0

        Dim count As Integer = 0
        ' Each client row is counted when its number is non-blank after trimming. Which number is
        ' read depends on the corporate/individual flag.
        For Each row As DataRow In ds.Tables("M_CmmKomonsakiInfo").Rows
            If Not String.IsNullOrEmpty(NumberOf(row)) Then count += 1
        Next
        Return count
    End Function

    ''' <summary>
    ''' 申告書の課税期間（自）（申告書のテーブルの最初の値）
    ''' </summary>
    Private Shared Function GetFromKazeiKikan(ByVal ds As DataSet) As Object
        ' Tables are scanned in DataSet order, so when several declaration tables exist, the first
        ' one holding a value wins.
        For Each table As DataTable In ds.Tables
            If table.TableName.Contains("Shinkokusho") AndAlso table.Columns.Contains("FromKazeiKikan") Then
                For Each row As DataRow In table.Rows
                    ' Deleted rows are skipped because reading the current value of a deleted
                    ' DataRow throws.
                    If row.RowState <> DataRowState.Deleted AndAlso Not IsDBNull(row("FromKazeiKikan")) Then
                        Return row("FromKazeiKikan")
                    End If
                Next
            End If
        Next
        ' DBNull means no start date was found. Callers test the result with IsDate, which is
        ' False for DBNull.
        Return DBNull.Value
    End Function

    ''' <summary>
    ''' 顧問先の番号（法人は法人番号、個人は個人番号）
    ''' </summary>
    Private Shared Function NumberOf(ByVal row As DataRow) As String
        ' A missing HojinKojinKbn column reads as DBNull. A True flag selects NumberID, and
        ' anything else selects HojinNumber.
        Dim isKojin As Boolean = ShzNullReplace.NBool(ColumnOf(row, "HojinKojinKbn"))
        If isKojin Then
            ' Trim means a number made only of spaces counts as unregistered wherever callers test
            ' for empty.
            Return ShzNullReplace.NStr(ColumnOf(row, "NumberID")).Trim()
        End If
        Return ShzNullReplace.NStr(ColumnOf(row, "HojinNumber")).Trim()
    End Function

    Private Shared Function ColumnOf(ByVal row As DataRow, ByVal name As String) As Object
        ' A missing column reads as DBNull instead of throwing, so rows from tables with other
        ' layouts can be passed in.
        If Not row.Table.Columns.Contains(name) Then Return DBNull.Value
        Return row(name)
    End Function

    ''' <summary>
    ''' 申告書に記載する番号を返します。法人は法人番号を記載します。
    ''' 個人は出力区分が "1"（マイナンバーを出力する）で、個人番号のチェックデジットが正しいときだけ記載します。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="outputKbn">マイナンバー出力区分（"0"：出力しない、"1"：出力する、"2"：画面からの出力）</param>
    ''' <param name="komonsakiInfo">顧問先情報（M_CmmKomonsakiInfo）</param>
    ''' <param name="hojinCount">CheckOutputHojinNumber の件数（0 のときは記載しません）</param>
    Public Shared Function GetOutputMyNumber(ByVal userContext As UserContextData, ByVal outputKbn As String, _
                                             ByVal komonsakiInfo As DataTable, ByVal hojinCount As Integer) As String
        ' A zero count from CheckOutputHojinNumber means the period is too early or no client has
        ' a number, so nothing is printed.
        If hojinCount <= 0 OrElse komonsakiInfo Is Nothing OrElse komonsakiInfo.Rows.Count = 0 Then Return String.Empty

        ' Only the first client row is used.
        Dim row As DataRow = komonsakiInfo.Rows(0)
        Dim number As String = NumberOf(row)
        ' A corporation always gets its number, whatever outputKbn says.
        If Not ShzNullReplace.NBool(ColumnOf(row, "HojinKojinKbn")) Then
            Return number
        End If
        ' An individual needs outputKbn "1". Both "0" and "2" suppress the number here.
        If Not "1".Equals(outputKbn) Then Return String.Empty
        ' The check-digit test must return OK. Any other result suppresses the number.
        If FwkMyNumber.IsCheckDigitCalcErr(number, False) <> FwkConst.CheckDigitKbn.OK Then Return String.Empty
        Return number
    End Function

    ''' <summary>
    ''' 提出年月日の入力欄から、帳票に渡す提出日（日付と元号・年・月・日の文字）を作ります。
    ''' </summary>
    Public Shared Function GetOutputTeishutsuDate(ByVal editor As JalnorexDateTimeEditor2) As ShzReportDataHolderData
        ' The result carries both the raw date and its Japanese-era parts for the report.
        Dim data As New ShzReportDataHolderData
        data.TeishutsuDate = editor.DBValue
        ' A blank editor gives DBNull as the date and empty strings for the era, year, month and
        ' day.
        If IsDBNull(data.TeishutsuDate) Then
            data.TeishutsuEra = String.Empty
            data.TeishutsuYear = String.Empty
            data.TeishutsuMonth = String.Empty
            data.TeishutsuDay = String.Empty
        Else
            ' The date is converted to its Japanese era. Year, month and day are written with a
            ' plain ToString and no format string, so there is no zero padding.
            Dim era As FwkJapaneseEra = New FwkDateUtil().ToJapaneseEra(CDate(data.TeishutsuDate))
            data.TeishutsuEra = era.Era
            data.TeishutsuYear = era.Year.ToString()
            data.TeishutsuMonth = era.Month.ToString()
            data.TeishutsuDay = era.Day.ToString()
        End If
        Return data
    End Function

    ''' <summary>
    ''' 申告書画面の法人番号・個人番号の表示を課税期間（自）と法人・個人で切り替えます。
    ''' 番号の記載が始まる前の課税期間は「記載不要」、法人は法人番号、個人は個人番号の登録の有無を表示します。
    ''' </summary>
    Public Shared Sub HojinKojinNumberDisply(ByVal userContext As UserContextData, ByVal txtHojinNumber As Control, _
                                             ByVal lblKojinNumberStatus As Control, ByVal lblHojinKojinNumberFuyou As Control, _
                                             ByVal komonsakiInfoData As ShzKomonsakiInfoData, ByVal fromKazeiKikan As Date)
        ' Date.MinValue is excluded from the early-period test, so an unset start date falls
        ' through to the normal display.
        If fromKazeiKikan <> Date.MinValue AndAlso fromKazeiKikan < NumberStartDate Then
            txtHojinNumber.Visible = False
            lblKojinNumberStatus.Visible = False
            ' In an early period both number controls are hidden and only the 記載不要 label shows.
            lblHojinKojinNumberFuyou.Text = "記載不要"
            lblHojinKojinNumberFuyou.Visible = True
            Return
        End If

        ' The not-required label is hidden first, so it never stays visible from an earlier
        ' period.
        lblHojinKojinNumberFuyou.Visible = False
        ' With no client row, the visibility of the two number controls is left unchanged.
        If komonsakiInfoData.M_CmmKomonsakiInfo.Count = 0 Then Return
        Dim row As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = komonsakiInfoData.M_CmmKomonsakiInfo(0)
        ' A True HojinKojinKbn is the individual case, the same test that NumberOf uses.
        If row.HojinKojinKbn Then
            '個人：個人番号は画面に出さず、登録の有無だけを表示する
            txtHojinNumber.Visible = False
            lblKojinNumberStatus.Text = If(String.IsNullOrEmpty(NumberOf(row)), "個人番号：未登録", "個人番号：登録済")
            lblKojinNumberStatus.Visible = True
        Else
            ' A corporation sees the number text box itself, and the status label is hidden.
            txtHojinNumber.Visible = True
            lblKojinNumberStatus.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' 税理士署名欄の内容。T_ShzBase で上書きされた項目はその値、それ以外は顧問先の関与税理士の値です。
    ''' 事務所名があるときは税理士名を事務所名の横の欄（ZH-Zeirishimei）に、ないときは単独の欄（ZEIRISHI-MEI）に出します。
    ''' </summary>
    Public Shared Function GetZeirishiShomeiData(ByVal userContext As UserContextData, ByVal komonsakiInfoData As ShzKomonsakiInfoData, _
                                                 ByVal baseData As ShzBaseData) As ShzZeirishiShomeiData
        Dim data As New ShzZeirishiShomeiData
        Dim komonsaki As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = Nothing
        ' Only the first client row and the first base row are used. A null or empty source leaves
        ' that row as Nothing.
        If komonsakiInfoData IsNot Nothing AndAlso komonsakiInfoData.M_CmmKomonsakiInfo.Count > 0 Then
            komonsaki = komonsakiInfoData.M_CmmKomonsakiInfo(0)
        End If
        Dim base As ShzBaseData.T_ShzBaseRow = Nothing
        If baseData IsNot Nothing AndAlso baseData.T_ShzBase.Count > 0 Then base = baseData.T_ShzBase(0)

        ' The office name comes only from the base row, and only when its override flag is set.
        ' Otherwise it stays unset.
        If base IsNot Nothing AndAlso base.ZeirishiJimushoNameKbn Then data.JimushoName = base.ZeirishiJimushoName

        ' The name and the phone follow the same rule. The base value is used when its Kbn flag is
        ' True, otherwise the client's value. With neither row the field stays unset.
        If base IsNot Nothing AndAlso base.ZeirishiNameKbn Then
            data.ZeirishiName = base.ZeirishiName
        ElseIf komonsaki IsNot Nothing Then
            data.ZeirishiName = komonsaki.KanyoZeirishi
        End If

        If base IsNot Nothing AndAlso base.ZeirishiTelKbn Then
            data.ZeirishiTel = base.ZeirishiTel
        ElseIf komonsaki IsNot Nothing Then
            data.ZeirishiTel = komonsaki.KanyoZeirishiTel
        End If

        ' The report field for the name depends on the office name. An empty or unset office name
        ' sends it to ZEIRISHI-MEI, and any other value to ZH-Zeirishimei.
        data.ZeirishiNameObj = If(String.IsNullOrEmpty(data.JimushoName), "ZEIRISHI-MEI", "ZH-Zeirishimei")
        ' The phone always goes to Z-TEL.
        data.ZeirishiTelObj = "Z-TEL"
        Return data
    End Function

#End Region

#Region "特例の対象期間"

    ''' <summary>
    ''' 中小事業者の税額計算の特例の対象期間をチェックします。
    ''' </summary>
    ''' <param name="tokureiMode">特例（1：軽減売上割合、2：小売等軽減仕入割合、3：小売等軽減売上割合）</param>
    ''' <param name="fromKazeiKikan">課税期間（自）</param>
    ''' <param name="toKazeiKikan">課税期間（至）</param>
    ''' <param name="fromTaishoKikan">対象期間（自）</param>
    ''' <param name="toTaishoKikan">対象期間（至）</param>
    ''' <returns>"0"：正常、"1"：対象期間（自）が特例の期間外、"2"：対象期間（至）が特例の期間外、
    ''' "3"：対象期間（至）が（自）より前、"4"：対象期間が課税期間の範囲外（対象期間が空のときは "0"）</returns>
    Public Shared Function CheckTokureiTaishoKikan(ByVal tokureiMode As Integer, ByVal fromKazeiKikan As Object, ByVal toKazeiKikan As Object, _
                                                   ByVal fromTaishoKikan As Object, ByVal toTaishoKikan As Object) As String
        ' If either bound of the target period is blank or not a date, nothing is checked and "0"
        ' is returned.
        If Not IsDate(fromTaishoKikan) OrElse Not IsDate(toTaishoKikan) Then Return "0"

        ' .Date drops any time part, so all comparisons are by whole days.
        Dim fromTaisho As Date = CDate(fromTaishoKikan).Date
        Dim toTaisho As Date = CDate(toTaishoKikan).Date
        ' Mode 1 ends at Tokurei38_1EndDate. Modes 2, 3 and any other value end at
        ' Tokurei38_2EndDate. All modes share TokureiStartDate.
        Dim endDate As Date = If(tokureiMode = 1, Tokurei38_1EndDate, Tokurei38_2EndDate)

        ' The checks run in the order of the return codes and only the first failure is reported.
        ' For example, a period with both bounds out of range returns "1".
        If fromTaisho < TokureiStartDate OrElse fromTaisho > endDate Then Return "1"
        If toTaisho < TokureiStartDate OrElse toTaisho > endDate Then Return "2"
        ' This is reached only when both bounds are inside the window. For example, a period whose
        ' end lies before its start returns "3".
        If toTaisho < fromTaisho Then Return "3"
        ' A blank bound of the taxable period skips its side of the range test. Falling outside
        ' either side returns the same "4".
        If IsDate(fromKazeiKikan) AndAlso fromTaisho < CDate(fromKazeiKikan).Date Then Return "4"
        If IsDate(toKazeiKikan) AndAlso toTaisho > CDate(toKazeiKikan).Date Then Return "4"
        Return "0"
    End Function

#End Region

#Region "課税売上高（5億円・95%）のチェック"

    ''' <summary>
    ''' 全額控除を選んだとき、課税売上高が5億円を超えるか課税売上割合が95%未満かを返します。
    ''' </summary>
    ''' <returns>"0"：問題なし（全額控除でない場合も）、"1"：課税売上高が5億円超、"2"：課税売上割合が95%未満</returns>
    Public Shared Function CheckKazeiUriage(ByVal userContext As UserContextData, ByVal shinkokushoIppanData As DataSet, _
                                            ByVal fhyo2IppanData As DataSet) As String
        ' A missing data set, table or row counts as no problem.
        Dim shinkokusho As DataRow = FirstRow(shinkokushoIppanData, "T_ShzShinkokushoIppan")
        Dim fhyo2 As DataRow = FirstRow(fhyo2IppanData, "T_ShzFhyo2Ippan")
        If shinkokusho Is Nothing OrElse fhyo2 Is Nothing Then Return "0"
        ' No exempt-sales column is passed, so the exempt-sales amount given to the test is 0.
        Return JudgeKazeiUriage(userContext, shinkokusho, fhyo2, "Fhyo2Kingaku1", "Fhyo2Kingaku2", Nothing)
    End Function

    ''' <summary>CheckKazeiUriage の平成26年4月改正様式（付表様式区分 "0" は付表2、それ以外は付表2-(2)）</summary>
    Public Shared Function Check8PerKazeiUriage(ByVal userContext As UserContextData, ByVal baseData As DataSet, _
                                                ByVal shinkokushoData As DataSet, ByVal fhyo2Data As DataSet, _
                                                ByVal fhyo22Data As DataSet) As String
        ' FirstRow returns Nothing for missing parts, and JudgeFhyo2Or22 turns that into "0".
        Return JudgeFhyo2Or22(userContext, baseData, FirstRow(shinkokushoData, "T_Shz8perShinkokushoIppan"), _
                              FirstRow(fhyo2Data, "T_Shz8perFhyo2Ippan"), FirstRow(fhyo22Data, "T_Shz8perFhyo2_2Ippan"))
    End Function

    ''' <summary>CheckKazeiUriage の平成27年改正様式（付表様式区分 "0" は付表2、それ以外は付表2-(2)）</summary>
    Public Shared Function CheckV272KazeiUriage(ByVal userContext As UserContextData, ByVal baseData As DataSet, _
                                                ByVal shinkokushoData As DataSet, ByVal fhyo2Data As DataSet, _
                                                ByVal fhyo22Data As DataSet) As String
        Return JudgeFhyo2Or22(userContext, baseData, FirstRow(shinkokushoData, "T_ShzV272ShinkokushoIppan"), _
                              FirstRow(fhyo2Data, "T_ShzV272Fhyo2Ippan"), FirstRow(fhyo22Data, "T_ShzV272Fhyo2_2Ippan"))
    End Function

    ''' <summary>CheckKazeiUriage の令和元年10月改正様式（付表2-1）</summary>
    Public Shared Function Check10PerKazeiUriage(ByVal userContext As UserContextData, ByVal shinkokushoData As DataSet, _
                                                 ByVal fhyo21Data As DataSet) As String
        Dim shinkokusho As DataRow = FirstRow(shinkokushoData, "T_Shz10PerShinkokushoIppan")
        Dim fhyo21 As DataRow = FirstRow(fhyo21Data, "T_Shz10PerFhyo2_1Ippan")
        If shinkokusho Is Nothing OrElse fhyo21 Is Nothing Then Return "0"
        ' The F columns of table 2-1 are used, with no exempt-sales column.
        Return JudgeKazeiUriage(userContext, shinkokusho, fhyo21, "Fhyo2_1Kingaku1F", "Fhyo2_1Kingaku2F", Nothing)
    End Function

    ''' <summary>CheckKazeiUriage の令和2年4月改正様式（付表様式区分 "1" は付表2-1、それ以外は付表2-3）</summary>
    Public Shared Function CheckVR030KazeiUriage(ByVal userContext As UserContextData, ByVal baseData As DataSet, _
                                                 ByVal shinkokushoData As DataSet, ByVal fhyo21Data As DataSet, _
                                                 ByVal fhyo23Data As DataSet) As String
        Dim shinkokusho As DataRow = FirstRow(shinkokushoData, "T_Shz10PerShinkokushoIppan")
        ' FuhyoYoshikiKbn "1" selects table 2-1. Any other value, including the empty string from
        ' a missing base row, selects table 2-3.
        If "1".Equals(FuhyoYoshikiKbnOf(baseData)) Then
            Dim fhyo21 As DataRow = FirstRow(fhyo21Data, "T_ShzVR030Fhyo2_1Ippan")
            If shinkokusho Is Nothing OrElse fhyo21 Is Nothing Then Return "0"
            Return JudgeKazeiUriage(userContext, shinkokusho, fhyo21, "Fhyo2_1Kingaku1F", "Fhyo2_1Kingaku2F", Nothing)
        End If
        Dim fhyo23 As DataRow = FirstRow(fhyo23Data, "T_ShzVR030Fhyo2_3Ippan")
        If shinkokusho Is Nothing OrElse fhyo23 Is Nothing Then Return "0"
        Return JudgeKazeiUriage(userContext, shinkokusho, fhyo23, "Fhyo2_3Kingaku1C", "Fhyo2_3Kingaku2C", Nothing)
    End Function

    ''' <summary>CheckKazeiUriage の令和5年10月改正様式（付表様式区分 "1" は付表2-1、それ以外は付表2-3。免税売上も含めます）</summary>
    Public Shared Function CheckVR051KazeiUriage(ByVal userContext As UserContextData, ByVal baseData As DataSet, _
                                                 ByVal shinkokushoData As DataSet, ByVal fhyo21Data As DataSet, _
                                                 ByVal fhyo23Data As DataSet) As String
        Dim shinkokusho As DataRow = FirstRow(shinkokushoData, "T_ShzVR051ShinkokushoIppan")
        If "1".Equals(FuhyoYoshikiKbnOf(baseData)) Then
            Dim fhyo21 As DataRow = FirstRow(fhyo21Data, "T_ShzVR051Fhyo2_1Ippan")
            If shinkokusho Is Nothing OrElse fhyo21 Is Nothing Then Return "0"
            ' Only the VR051 checks pass an exempt-sales column, so only here does that amount
            ' enter the 500-million test.
            Return JudgeKazeiUriage(userContext, shinkokusho, fhyo21, "Fhyo2_1Kingaku1F", "Fhyo2_1Kingaku2F", "Fhyo2_1MenzeiUriage")
        End If
        Dim fhyo23 As DataRow = FirstRow(fhyo23Data, "T_ShzVR051Fhyo2_3Ippan")
        If shinkokusho Is Nothing OrElse fhyo23 Is Nothing Then Return "0"
        Return JudgeKazeiUriage(userContext, shinkokusho, fhyo23, "Fhyo2_3Kingaku1C", "Fhyo2_3Kingaku2C", "Fhyo2_3MenzeiUriage")
    End Function

    ''' <summary>
    ''' 消費税申告書（一般用）の控除税額の計算方法が課税売上高・課税売上割合に合わないとき、エラーメッセージを表示します。
    ''' </summary>
    ''' <returns>合わないとき True</returns>
    Public Shared Function IsKojoCalcError(ByVal userContext As UserContextData, ByVal commonDS As ShzCommonResultData, _
                                           ByVal owner As Control) As Boolean
        ' Only the pre-reform general data is checked here. Codes "1" and "2" show their message
        ' and then return True.
        Select Case CheckKazeiUriage(userContext, commonDS.ShzShinkokushoIppanData, commonDS.ShzFhyo2IppanData)
            Case "1"
                UIUtil.ShowMessage(userContext, "Shz_Err_5OkuOver")
            Case "2"
                UIUtil.ShowMessage(userContext, "Shz_Err_95PerUnder")
            ' Any other code, including "0", returns False without showing a message.
            Case Else
                Return False
        End Select
        Return True
    End Function

    Private Shared Function JudgeFhyo2Or22(ByVal userContext As UserContextData, ByVal baseData As DataSet, ByVal shinkokusho As DataRow, _
                                           ByVal fhyo2 As DataRow, ByVal fhyo22 As DataRow) As String
        ' The declaration row is required in both branches.
        If shinkokusho Is Nothing Then Return "0"
        ' The choice is the reverse of the 2-1/2-3 checks: only "0" picks table 2, and any other
        ' value, including empty, picks table 2-(2).
        If "0".Equals(FuhyoYoshikiKbnOf(baseData)) Then
            If fhyo2 Is Nothing Then Return "0"
            Return JudgeKazeiUriage(userContext, shinkokusho, fhyo2, "Fhyo2Kingaku1", "Fhyo2Kingaku2", Nothing)
        End If
        If fhyo22 Is Nothing Then Return "0"
        Return JudgeKazeiUriage(userContext, shinkokusho, fhyo22, "Fhyo2_2Kingaku1D", "Fhyo2_2Kingaku2D", Nothing)
    End Function

    ''' <summary>
    ''' 全額控除のとき、課税期間（中間申告は中間申告の期間）を12か月に換算した課税売上高と免税売上高の合計が5億円を超えるか、
    ''' 課税売上割合が95%未満かを判定します。
    ''' </summary>
    Private Shared Function JudgeKazeiUriage(ByVal userContext As UserContextData, ByVal shinkokusho As DataRow, ByVal fhyo2 As DataRow, _
                                             ByVal kazeiColumn As String, ByVal menzeiColumn As String, ByVal menzeiKazeiColumn As String) As String
        ' Only the full-deduction method "3" is judged. Every other method returns "0" before any
        ' amount is read.
        If Not KoujoZengaku.Equals(ShzNullReplace.NStr(shinkokusho("KoujoZeigakuCalc"))) Then Return "0"

        Dim menzeiKazei As Decimal = 0D
        ' The exempt-sales amount stays 0 when no column name is given.
        If menzeiKazeiColumn IsNot Nothing Then menzeiKazei = ShzNullReplace.NDec(fhyo2(menzeiKazeiColumn))
        ' The 500-million test is delegated to Check5OkuOver2. It receives the declaration kind,
        ' the interim and taxable period bounds, and the three amounts.
        Dim isOver As Boolean = New ShzCommonLogicGW().Check5OkuOver2(userContext, _
            ShzNullReplace.NStr(shinkokusho("ShinkokushoKbn")), _
            shinkokusho("FromChukanShinkokuKikan"), shinkokusho("ToChukanShinkokuKikan"), _
            shinkokusho("FromKazeiKikan"), shinkokusho("ToKazeiKikan"), _
            ShzNullReplace.NDec(fhyo2(kazeiColumn)), ShzNullReplace.NDec(fhyo2(menzeiColumn)), menzeiKazei)
        ' The amount test runs first, so a case that fails both tests reports "1".
        If isOver Then Return "1"
        ' The rate is compared as a percentage. For example, 94.99 returns "2", while exactly 95
        ' passes.
        If ShzNullReplace.NDec(fhyo2("KazeiUriageRate")) < 95 Then Return "2"
        Return "0"
    End Function

    Private Shared Function FirstRow(ByVal ds As DataSet, ByVal tableName As String) As DataRow
        ' A missing DataSet, a missing table and an empty table all give Nothing, which callers
        ' treat as nothing to check.
        If ds Is Nothing OrElse Not ds.Tables.Contains(tableName) Then Return Nothing
        If ds.Tables(tableName).Rows.Count = 0 Then Return Nothing
        Return ds.Tables(tableName).Rows(0)
    End Function

    Private Shared Function FuhyoYoshikiKbnOf(ByVal baseData As DataSet) As String
        Dim base As DataRow = FirstRow(baseData, "T_ShzBase")
        ' No base row gives an empty string, which matches neither "0" nor "1" in the callers.
        If base Is Nothing Then Return String.Empty
        Return ShzNullReplace.NStr(base("FuhyoYoshikiKbn"))
    End Function

#End Region

#Region "文字列"

    ''' <summary>
    ''' 文字列のバイト数（Shift_JIS：半角 1、全角 2）
    ''' </summary>
    Public Shared Function LenB(ByVal value As String) As Integer
        ' Nothing counts as zero bytes.
        If value Is Nothing Then Return 0
        ' For example, two half-width letters plus two full-width characters give 2 + 4 = 6 bytes.
        Return System.Text.Encoding.GetEncoding("shift_jis").GetByteCount(value)
    End Function

#End Region

#Region "明細シート"

    ''' <summary>
    ''' 選択している行の下に空の行を入れ、その行の firstCol に移ります（最後の行が空でないときは何もしません）。
    ''' </summary>
    ''' <param name="sheet">シート</param>
    ''' <param name="firstCol">移る列</param>
    ''' <param name="eraCol">元号の列（日付のないシートは -1）</param>
    ''' <param name="yearCol">年の列</param>
    ''' <param name="monthCol">月の列</param>
    ''' <param name="dayCol">日の列</param>
    Public Shared Sub AddRow(ByVal sheet As JalnorexSheet, ByVal firstCol As Integer, ByVal eraCol As Integer, _
                             ByVal yearCol As Integer, ByVal monthCol As Integer, ByVal dayCol As Integer)
        ' The new row goes directly below the active row. When the active row is the last one, row
        ' equals MaxRows and OpenRow refuses.
        Dim row As Integer = sheet.ActivePosition.Row + 1
        If Not OpenRow(sheet, row, eraCol, yearCol, monthCol, dayCol) Then Return
        ' The cursor moves to firstCol of the new row only when a row was actually opened.
        sheet.ActivePosition = New Position(firstCol, row)
    End Sub

    ''' <summary>
    ''' 選択している行の位置に空の行を入れます（最後の行が空でないときは何もしません）。
    ''' </summary>
    Public Shared Sub InsertRow(ByVal sheet As JalnorexSheet, ByVal firstCol As Integer, ByVal eraCol As Integer, _
                                ByVal yearCol As Integer, ByVal monthCol As Integer, ByVal dayCol As Integer)
        ' Inserting at the active row pushes that row and everything below it down by one.
        Dim row As Integer = sheet.ActivePosition.Row
        If Not OpenRow(sheet, row, eraCol, yearCol, monthCol, dayCol) Then Return
        sheet.ActivePosition = New Position(firstCol, row)
    End Sub

    ''' <summary>
    ''' 選択している行を削除し、下の行を詰めます（入力のある行は確認してから削除します）。
    ''' </summary>
    Public Shared Sub DeleteRow(ByVal userContext As UserContextData, ByVal sheet As JalnorexSheet, ByVal firstCol As Integer, _
                                ByVal eraCol As Integer, ByVal yearCol As Integer, ByVal monthCol As Integer, ByVal dayCol As Integer)
        Dim row As Integer = sheet.ActivePosition.Row
        ' An active position outside the sheet does nothing.
        If row < 0 OrElse row >= sheet.MaxRows Then Return
        ' An empty row is deleted without asking. A row with data needs Yes to the
        ' Shz_Con_RowDelete confirmation.
        If Not IsEmptyRow(sheet, row, eraCol) AndAlso _
           UIUtil.ShowMessage(userContext, "Shz_Con_RowDelete") <> DialogResult.Yes Then
            Return
        End If
        ' EditState is set False before any rows move, the same as in OpenRow.
        sheet.EditState = False
        ' Each row below is copied up by one. For example, deleting row 2 of a 5-row sheet copies
        ' 3 to 2 and 4 to 3, then the last row is cleared.
        For r As Integer = row To sheet.MaxRows - 2
            MoveRow(sheet, r + 1, r, eraCol, yearCol, monthCol, dayCol)
        Next
        ' ClearRow keeps the era cell, so the freed last row keeps its own era value.
        ClearRow(sheet, sheet.MaxRows - 1, eraCol, yearCol, monthCol, dayCol)
        sheet.ActivePosition = New Position(firstCol, row)
    End Sub

    ''' <summary>
    ''' 選択している行の写しをその下に入れ、写した行の firstCol に移ります（最後の行が空でないときは何もしません）。
    ''' </summary>
    Public Shared Sub CopyRow(ByVal sheet As JalnorexSheet, ByVal firstCol As Integer, ByVal eraCol As Integer, _
                              ByVal yearCol As Integer, ByVal monthCol As Integer, ByVal dayCol As Integer)
        Dim row As Integer = sheet.ActivePosition.Row
        ' A negative active row means there is no selection, so nothing is copied.
        If row < 0 Then Return
        ' The row below must be opened first. This fails on the last row or when the last row is
        ' not empty.
        If Not OpenRow(sheet, row + 1, eraCol, yearCol, monthCol, dayCol) Then Return
        ' Every column, including the era, is copied over the row that OpenRow cleared.
        For c As Integer = 0 To sheet.MaxColumns - 1
            sheet(c, row + 1).Value = sheet(c, row).Value
        Next
        ' Only values were copied, so the new row's date is checked again to set or clear its
        ' error marks. A focusCol of -1 keeps the cursor in place.
        If eraCol >= 0 Then HasCorrectionDate(sheet, eraCol, yearCol, monthCol, dayCol, row + 1, -1)
        sheet.ActivePosition = New Position(firstCol, row + 1)
    End Sub

    ''' <summary>
    ''' row から下を 1 行ずつ下げて row を空けます。最後の行が空でないとき、row がシートの外のときは False です。
    ''' </summary>
    Private Shared Function OpenRow(ByVal sheet As JalnorexSheet, ByVal row As Integer, ByVal eraCol As Integer, _
                                    ByVal yearCol As Integer, ByVal monthCol As Integer, ByVal dayCol As Integer) As Boolean
        ' A row outside 0 to MaxRows-1 cannot be opened.
        If row < 0 OrElse row >= sheet.MaxRows Then Return False
        ' The last row is pushed off the sheet, so it must be empty apart from its era. Otherwise
        ' the insert is refused and no data is lost.
        If Not IsEmptyRow(sheet, sheet.MaxRows - 1, eraCol) Then Return False
        sheet.EditState = False
        ' Rows shift from the bottom up, so no row is overwritten before it has been copied. For
        ' example, opening row 1 of 4 rows copies 2 to 3, then 1 to 2.
        For r As Integer = sheet.MaxRows - 1 To row + 1 Step -1
            MoveRow(sheet, r - 1, r, eraCol, yearCol, monthCol, dayCol)
        Next
        ' The opened row keeps its era value and loses all its cell errors.
        ClearRow(sheet, row, eraCol, yearCol, monthCol, dayCol)
        Return True
    End Function

    ''' <summary>行の値を写し、日付を検証し直します（元号だけの行は日付の検証をしません）。</summary>
    Private Shared Sub MoveRow(ByVal sheet As JalnorexSheet, ByVal source As Integer, ByVal target As Integer, ByVal eraCol As Integer, _
                               ByVal yearCol As Integer, ByVal monthCol As Integer, ByVal dayCol As Integer)
        ' Only values are copied, not cell error marks, which is why the date is validated again.
        For c As Integer = 0 To sheet.MaxColumns - 1
            sheet(c, target).Value = sheet(c, source).Value
        Next
        ' Sheets without date columns pass an eraCol of -1 and skip validation.
        If eraCol >= 0 Then HasCorrectionDate(sheet, eraCol, yearCol, monthCol, dayCol, target, -1)
    End Sub

    ''' <summary>行の値を消します（元号の列は既定の元号として残します）。</summary>
    Private Shared Sub ClearRow(ByVal sheet As JalnorexSheet, ByVal row As Integer, ByVal eraCol As Integer, _
                                ByVal yearCol As Integer, ByVal monthCol As Integer, ByVal dayCol As Integer)
        For c As Integer = 0 To sheet.MaxColumns - 1
            ' The era column keeps its value, and every other cell becomes Nothing.
            If c <> eraCol Then sheet(c, row).Value = Nothing
            ' Errors are cleared on every column, including the era.
            sheet.Controller.ClearCellError(New Position(c, row))
        Next
    End Sub

    ''' <summary>元号の列のほかに入力のない行か</summary>
    Private Shared Function IsEmptyRow(ByVal sheet As JalnorexSheet, ByVal row As Integer, ByVal eraCol As Integer) As Boolean
        For c As Integer = 0 To sheet.MaxColumns - 1
            ' The era column is ignored because ClearRow leaves it filled, so a cleared row still
            ' counts as empty.
            If c <> eraCol AndAlso Not IsEmptyCell(sheet(c, row)) Then Return False
        Next
        Return True
    End Function

    ''' <summary>
    ''' セルが空か（Nothing・DBNull・空文字）
    ''' </summary>
    Public Shared Function IsEmptyCell(ByVal cell As Cell) As Boolean
        Dim value As Object = cell.Value
        If value Is Nothing OrElse IsDBNull(value) Then Return True
        ' Non-string values such as 0 count as filled. Only Nothing, DBNull and blank strings
        ' count as empty.
        Return TypeOf value Is String AndAlso CStr(value).Trim().Length = 0
    End Function

    ''' <summary>
    ''' 行の和暦の日付を検証します。元号の期間を越えた日付（平成31年5月1日など）は正しい元号・年に補正し、
    ''' 年・月・日の正しくないセルは入力エラーにします。
    ''' </summary>
    ''' <param name="focusCol">エラーのときに移る列（-1 のときは移りません）</param>
    ''' <returns>入力エラーのセルがあるとき True</returns>
    Public Shared Function HasCorrectionDate(ByVal sheet As JalnorexSheet, ByVal eraCol As Integer, ByVal yearCol As Integer, _
                                             ByVal monthCol As Integer, ByVal dayCol As Integer, ByVal row As Integer, _
                                             ByVal focusCol As Integer) As Boolean
        ' An era index of -1 marks an empty or unknown era.
        Dim eraIndex As Integer = GetEraIndex(sheet, eraCol, row)
        ' A blank or non-numeric year, month or day reads as 0.
        Dim year As Integer = CellNumber(sheet(yearCol, row))
        Dim month As Integer = CellNumber(sheet(monthCol, row))
        Dim day As Integer = CellNumber(sheet(dayCol, row))
        Dim errorCols As New List(Of Integer)

        ' When year, month and day are all 0 the row has no date. No error is set, and the errors
        ' on those three cells are cleared.
        If year <> 0 OrElse month <> 0 OrElse day <> 0 Then
            If eraIndex < 0 Then errorCols.Add(eraCol)
            ' The year is checked only against the range 1 to 99, not against the length of the
            ' era.
            If year <= 0 OrElse year > 99 Then errorCols.Add(yearCol)
            If month < 1 OrElse month > 12 Then errorCols.Add(monthCol)
            ' The day is checked only when era, year and month are all valid, so a bad day is
            ' reported only when the other parts are fine.
            If errorCols.Count = 0 Then
                Dim util As New FwkDateUtil
                ' The era index is 0-based while ToChristianEra takes it plus one. Only the
                ' Western year is used, to get the month length including leap years.
                Dim westernYear As Integer = util.ToChristianEra(eraIndex + 1, year, 1, 1).Year
                ' For example, day 29 in month 2 is accepted only when that Western year is a leap
                ' year.
                If day < 1 OrElse day > Date.DaysInMonth(westernYear, month) Then
                    errorCols.Add(dayCol)
                Else
                    '元号の期間を越えた日付は、その日の元号・年に直す
                    Dim era As FwkJapaneseEra = util.ToJapaneseEra(New Date(westernYear, month, day))
                    ' When the actual date's era differs from the one entered, the era and year
                    ' are rewritten. The month and day stay as they are.
                    If era.EraNumber - 1 <> eraIndex Then
                        sheet(eraCol, row).Value = era.EraNumber - 1
                        sheet(yearCol, row).Value = era.Year
                    End If
                End If
            End If
        End If

        ' Each of the four columns is updated. Flagged columns get the date error and the others
        ' are cleared, except the era column, whose existing error is left as it is.
        For Each col As Integer In New Integer() {eraCol, yearCol, monthCol, dayCol}
            Dim pos As New Position(col, row)
            If errorCols.Contains(col) Then
                sheet.Controller.SetCellError(pos, "日付エラー", "日付が正しくありません。")
            ElseIf col <> eraCol Then
                sheet.Controller.ClearCellError(pos)
            End If
        Next
        ' The cursor moves only when there is an error and a focus column was given.
        If errorCols.Count > 0 AndAlso focusCol >= 0 Then sheet.ActivePosition = New Position(focusCol, row)
        Return errorCols.Count > 0
    End Function

    ''' <summary>
    ''' 行の日付（元号・年・月・日の順）で入力エラーの最初の列を返します（エラーがないときは -1）。
    ''' </summary>
    Public Shared Function GetDateErrorCol(ByVal sheet As JalnorexSheet, ByVal eraCol As Integer, ByVal yearCol As Integer, _
                                           ByVal monthCol As Integer, ByVal dayCol As Integer, ByVal row As Integer) As Integer
        ' Columns are checked in era, year, month, day order, so the era wins when several cells
        ' have errors.
        For Each col As Integer In New Integer() {eraCol, yearCol, monthCol, dayCol}
            If sheet.Controller.IsCellError(New Position(col, row)) Then Return col
        Next
        Return -1
    End Function

    ''' <summary>
    ''' 日付のどこかに入力エラーがある行があれば、その最初のセルに移って True を返します。
    ''' </summary>
    Public Shared Function IsErrorDate(ByVal sheet As JalnorexSheet, ByVal eraCol As Integer, ByVal yearCol As Integer, _
                                       ByVal monthCol As Integer, ByVal dayCol As Integer) As Boolean
        ' Rows are scanned from the top. The cursor moves to the first error found and the scan
        ' stops there.
        For row As Integer = 0 To sheet.MaxRows - 1
            Dim col As Integer = GetDateErrorCol(sheet, eraCol, yearCol, monthCol, dayCol, row)
            If col <> -1 Then
                sheet.ActivePosition = New Position(col, row)
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' 日付を元号（元号の位置）・年・月・日のセルに分けて表示します（DBNull のときは年・月・日を空にします）。
    ''' </summary>
    Public Shared Sub SetDate(ByVal sheet As JalnorexSheet, ByVal eraCol As Integer, ByVal yearCol As Integer, _
                              ByVal monthCol As Integer, ByVal dayCol As Integer, ByVal row As Integer, ByVal value As Object)
        ' For a non-date value the era cell is left as it is, matching how ClearRow treats the era
        ' column.
        If Not IsDate(value) Then
            sheet(yearCol, row).Value = Nothing
            sheet(monthCol, row).Value = Nothing
            sheet(dayCol, row).Value = Nothing
            Return
        End If
        Dim era As FwkJapaneseEra = New FwkDateUtil().ToJapaneseEra(CDate(value))
        ' EraNumber is 1-based while the era cell holds a 0-based index, hence the minus one.
        ' HasCorrectionDate uses the same offset.
        sheet(eraCol, row).Value = era.EraNumber - 1
        sheet(yearCol, row).Value = era.Year
        sheet(monthCol, row).Value = era.Month
        sheet(dayCol, row).Value = era.Day
    End Sub

    ''' <summary>
    ''' 元号の略字（M・T・S・H・R）のキーを、元号の位置 index に登録した配列を返します。
    ''' </summary>
    Public Shared Function SetShortcutKeys(ByVal keys As Integer(), ByVal symbol As String, ByVal index As Integer) As Integer()
        ' When keys is Nothing, a new array is created just long enough to hold index.
        If keys Is Nothing Then keys = New Integer(index) {}
        ' ReDim Preserve grows the array to index + 1 entries and keeps the existing keys. New
        ' slots hold 0.
        If keys.Length <= index Then ReDim Preserve keys(index)
        ' An empty symbol leaves the slot unchanged.
        If Not String.IsNullOrEmpty(symbol) Then
            ' Only the first character is used, upper-cased and stored as its character code. For
            ' example, "h" stores the code of "H".
            keys(index) = AscW(Char.ToUpperInvariant(symbol(0)))
        End If
        Return keys
    End Function

    ''' <summary>元号のセルの元号の位置（0 始まり。値が位置のときはその値、元号名のときはその位置、空は -1）</summary>
    Private Shared Function GetEraIndex(ByVal sheet As JalnorexSheet, ByVal eraCol As Integer, ByVal row As Integer) As Integer
        Dim value As Object = sheet(eraCol, row).Value
        Dim util As New FwkDateUtil
        If value Is Nothing OrElse IsDBNull(value) Then Return -1
        Dim index As Integer
        ' A numeric value is taken as the index itself and must lie within the era collection.
        If Integer.TryParse(value.ToString(), index) Then
            If index >= 0 AndAlso index < util.JapaneseEraInfoCollectionCount Then Return index
            Return -1
        End If
        ' Any other value is matched against the era names, giving that era's position.
        For i As Integer = 0 To util.JapaneseEraInfoCollectionCount - 1
            If util.JapaneseEraInfoCollectionInfo(i).Name = value.ToString() Then Return i
        Next
        Return -1
    End Function

    ''' <summary>セルの数値（空・数値でないときは 0）</summary>
    Private Shared Function CellNumber(ByVal cell As Cell) As Integer
        Dim value As Object = cell.Value
        ' An empty cell reads as 0, which HasCorrectionDate treats as not entered.
        If value Is Nothing OrElse IsDBNull(value) Then Return 0
        Dim n As Integer
        ' Text is trimmed before parsing. Decimals or mixed text such as "1a" give 0.
        If Integer.TryParse(value.ToString().Trim(), n) Then Return n
        Return 0
    End Function

#End Region

End Class
