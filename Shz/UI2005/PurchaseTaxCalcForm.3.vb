' Binds the first row of Shz10PerT05x03x to this form page and checks its target-period dates.
' DefineForm fills two editor arrays. ShowData and SetData walk those arrays and find each row
' column by stripping "txt" from the control name. Editors in m_resultNumericEditors and the two
' target-period editors go through shzOverWriteControler along with a matching "Kbn" column. The
' other numeric editors map straight to the row. Initialize has to run before ShowData or SetData,
' because both loops read the arrays it creates, and the Disposed handler clears them again.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UI2005.ShzUICommon
''' <summary>
''' 様式10-5-(3)　令和1年10月1日から令和5年9月30日までの間に開始する各事業年度分
''' (表面)
''' </summary>
Partial Public Class frmShz10PerT05x03x
    Inherits frmShz8PerTreePageBase

    ''' <summary>ローカルコントロール上書き制御管理クラス</summary>
    Private shzOverWriteControler As New ShzOverWriteControler(Me)

    '数値専用コントロール(自動計算)配列
    '手入力項目配列

    Private ReadOnly Property Shz10PerT05x03x() As Shz10PerT05x03xData
        Get
            ' Every read and write below uses row 0 of this table, so the table needs at least one
            ' row before ShowData or SetData runs.
            Return CommonDS.Shz10PerT05x03x
        End Get
    End Property

#Region "宣言セクション"

    ''' <summary>
    ''' 画面初期処理（フォーム定義）
    ''' </summary>
    Protected Overrides Sub Initialize()
        ' Fills the editor arrays that ShowData, SetData and the Disposed handler depend on.
        DefineForm()
    End Sub

    ''' <summary>
    ''' 各種コントロールの初期化
    ''' </summary>
    Private Sub DefineForm()

        '手入力項目配列を初期化
        m_resultNumericEditors = New JalnorexResultNumericEditor() {Me.txtKazeiUriageRate3_1, Me.txtKazeiUriageRate3_2, _
                 Me.txtKingaku7_1, Me.txtKingaku7_2, Me.txtKingaku8_1, Me.txtKingaku8_2, _
                 Me.txtKingaku12_1, Me.txtKingaku12_2, Me.txtKingaku14_2}
        '数値専用コントロール配列を初期化
        m_numericEditors = New JalnorexNumericEditor() {Me.txtKingaku1_1, Me.txtKingaku1_2, Me.txtKingaku2_1, Me.txtKingaku2_2, _
                 Me.txtKingaku4_1, Me.txtKingaku4_2, Me.txtKingaku5_1, Me.txtKingaku5_2, _
                 Me.txtKingaku6_1, Me.txtKingaku6_2, Me.txtKingaku7, Me.txtKingaku8, Me.txtKingaku9, _
                 Me.txtKingaku10, Me.txtKingaku11_1, Me.txtKingaku11_2, _
                 Me.txtKingaku13_2, Me.txtKingaku15_1, Me.txtKingaku15_2, Me.txtKingaku16_1, Me.txtKingaku16_2, _
                 Me.txtKingaku17, Me.txtKingaku18, Me.txtKingaku19, Me.txtKingaku20}

    End Sub

#End Region

    ''' <summary>
    ''' ヘッダーのチェック処理
    ''' </summary>
    ''' <returns>エラーの場合True、正常の場合Falseを返す</returns>
    Protected Overrides Function PageCheck() As Boolean
        ' Returning True means the page failed, and each failing branch shows a message and
        ' focuses the bad field before it returns.
        Try
            Dim tokureiError As String = String.Empty

            ' Validates the active control first, so input still being typed is checked before
            ' ErrorCheck is read below.
            Validate()

            '日付の必須と日付の存在チェック
            For Each Control As JalnorexDateTimeEditor2 In New JalnorexDateTimeEditor2() {Me.txtFromTaishoKikan, Me.txtToTaishoKikan}
                ' The From editor is checked before the To editor, and the loop returns on the
                ' first failure, so only one field gets marked.
                If Not Control.ErrorCheck Then
                    UIUtil.ShowMessage(UserContext, "Shz_Err_Date")
                    Control.SetError()
                    Control.Select()
                    Return True
                End If
            Next

            '特例承認期間チェック
            tokureiError = ShzUICommon.CheckTokureiTaishoKikan(3, _
                                                               Me.txtFromKazeiKikan.DBValue, Me.txtToKazeiKikan.DBValue, _
                                                               Me.txtFromTaishoKikan.DBValue, Me.txtToTaishoKikan.DBValue)

            'エラー毎に処理分岐
            Select Case tokureiError
                ' A result of "1" points at the From target date and "2" points at the To target
                ' date. Both show the same date message.
                Case "1", "2"
                    '日付の存在チェック
                    UIUtil.ShowMessage(UserContext, "Shz_Err_Date")
                    If ("1".Equals(tokureiError)) Then
                        ' Scrolls the panel back to the top before the era combo gets focus.
                        pnlBase.AutoScrollPosition = New Point(0, 0)
                        ReserveSetError(Me.txtFromTaishoKikan)
                        Me.txtFromTaishoKikan.cmbEra.Focus()
                    Else
                        pnlBase.AutoScrollPosition = New Point(0, 0)
                        ReserveSetError(Me.txtToTaishoKikan)
                        Me.txtToTaishoKikan.cmbEra.Focus()
                    End If
                    Return True
                ' The code for the From/To order problem, which is reported on the To editor.
                Case "3"
                    '対象期間対象期間大小チェック
                    UIUtil.ShowMessage(UserContext, "Shz_Err_JiOver")
                    pnlBase.AutoScrollPosition = New Point(0, 0)
                    ReserveSetError(Me.txtToTaishoKikan)
                    Me.txtToTaishoKikan.cmbEra.Focus()
                    Return True
                ' The code for a mismatch with the taxable period, which is reported on the From
                ' editor.
                Case "4"
                    '事業年度とのチェック
                    UIUtil.ShowMessage(UserContext, "Shz_Err_Tokurei_TekiyoKikan2")
                    pnlBase.AutoScrollPosition = New Point(0, 0)
                    ReserveSetError(Me.txtFromTaishoKikan)
                    Me.txtFromTaishoKikan.cmbEra.Focus()
                    Return True
            End Select

            ' An empty string or any code not listed above is treated as no error.
            Return False

        Catch ex As Exception
            ' After the message, the function ends without a Return, so it yields the default
            ' False, and the page counts as passing.
            UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex)
        End Try
    End Function

    ''' <summary>
    ''' ページ選択後処理
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        ' The base class runs first. Then the scroll is reset and focus goes to the first
        ' business-name field.
        MyBase.PageAfterSelect()
        Me.pnlBase.AutoScrollPosition = New Point(0, 0)

        'フォーカス初期化
        ShzUICommon.SetDateTimeEditer2ReadOnly(Me.txtFromKazeiKikan)
        ShzUICommon.SetDateTimeEditer2ReadOnly(Me.txtToKazeiKikan)
        Me.txtJigyoName1.Select()

    End Sub

    ''' <summary>
    ''' データ表示処理
    ''' </summary>
    Friend Overrides Sub ShowData()
        Dim cmnKomonsakiInfoData As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow
        Dim ippanData As Shz10PerShinkokushoIppanData.T_Shz10PerShinkokushoIppanRow
        Dim kaniData As Shz10PerShinkokushoKaniData.T_Shz10PerShinkokushoKaniRow
        Dim data As Shz10PerT05x03xData.T_Shz10PerT05x03xRow
        Dim ctrlName As String

        data = Me.CommonDS.Shz10PerT05x03x.T_Shz10PerT05x03x(0)
        cmnKomonsakiInfoData = Me.CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0)

        '上書項目をダイアログソースに設定
        For Each numericEditor As JalnorexResultNumericEditor In m_resultNumericEditors

            ' For example, txtKingaku7_1 becomes column "Kingaku7_1", and its flag column is
            ' "Kingaku7_1Kbn".
            ctrlName = numericEditor.Name.Replace("txt", "")

            ' The same row value is passed as both the second and the third argument, and the Kbn
            ' column supplies the override flag.
            Me.shzOverWriteControler.Add(numericEditor, _
                                data.Item(ctrlName), _
                                data.Item(ctrlName), _
                                data.Item(String.Format("{0}Kbn", ctrlName)))
        Next

        '項目をダイアログソースに設定
        For Each numericEditor As JalnorexNumericEditor In m_numericEditors
            ' These editors take the row value directly, with no override tracking. That includes
            ' editors SetData later skips because they are read-only.
            numericEditor.DBValue = data.Item(numericEditor.Name.Replace("txt", ""))
        Next

        ' The target-period dates use the same override pattern, with the NFromTaishoKikanKbn and
        ' NToTaishoKikanKbn flag columns.
        Me.shzOverWriteControler.Add(Me.txtFromTaishoKikan, data.NFromTaishoKikan, data.NFromTaishoKikan, data.NFromTaishoKikanKbn)
        Me.shzOverWriteControler.Add(Me.txtToTaishoKikan, data.NToTaishoKikan, data.NToTaishoKikan, data.NToTaishoKikanKbn)

        txtJigyoName1.DBValue = data.NJigyoName1
        txtJigyoName2.DBValue = data.NJigyoName2

        'データの表示
        If IsHonsoku() Then

            '一般
            ippanData = CommonDS.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0)

            ' IsHonsoku picks which return row supplies the taxable period and the name: the Ippan
            ' row when it is True, the Kani row otherwise.
            ShzUICommon.SetReadOnlyDateTimeEditer2(Me.txtFromKazeiKikan, ippanData.NFromKazeiKikan)
            ShzUICommon.SetReadOnlyDateTimeEditer2(Me.txtToKazeiKikan, ippanData.NToKazeiKikan)

            ' With IsHojinKomonsaki True, the name is NYago when YagoKbn is set, otherwise the
            ' komonsaki name. With it False, the name is NDaihyoshaName from the return row when
            ' DaihyoshaNameKbn is set, otherwise from the komonsaki row.
            If (IsHojinKomonsaki()) Then
                If (ippanData.YagoKbn) Then
                    txtName.DBValue = ippanData.NYago
                Else
                    txtName.DBValue = cmnKomonsakiInfoData.NKomonsakiName
                End If
            Else
                If (ippanData.DaihyoshaNameKbn) Then
                    txtName.DBValue = ippanData.NDaihyoshaName
                Else
                    txtName.DBValue = cmnKomonsakiInfoData.NDaihyoshaName
                End If

            End If

        Else

            '簡易
            kaniData = CommonDS.Shz10PerShinkokushoKani.T_Shz10PerShinkokushoKani(0)

            ' The same choices as the Ippan branch, made from the Kani row.
            ShzUICommon.SetReadOnlyDateTimeEditer2(Me.txtFromKazeiKikan, kaniData.NFromKazeiKikan)
            ShzUICommon.SetReadOnlyDateTimeEditer2(Me.txtToKazeiKikan, kaniData.NToKazeiKikan)

            If (IsHojinKomonsaki()) Then
                If (kaniData.YagoKbn) Then
                    txtName.DBValue = kaniData.NYago
                Else
                    txtName.DBValue = cmnKomonsakiInfoData.NKomonsakiName
                End If
            Else
                If (kaniData.DaihyoshaNameKbn) Then
                    txtName.DBValue = kaniData.NDaihyoshaName
                Else
                    txtName.DBValue = cmnKomonsakiInfoData.NDaihyoshaName
                End If

            End If
        End If

    End Sub

    ''' <summary>
    ''' データセット処理
    ''' </summary>
    Friend Overrides Sub SetData()
        Dim data As Shz10PerT05x03xData.T_Shz10PerT05x03xRow
        Dim ctrlName As String

        data = Me.CommonDS.Shz10PerT05x03x.T_Shz10PerT05x03x(0)

        For Each numericEditor As JalnorexResultNumericEditor In m_resultNumericEditors
            ctrlName = numericEditor.Name.Replace("txt", "")

            ' Writes the value and the override flag back into the columns ShowData read from,
            ' using the same name rule.
            data.Item(ctrlName) = CType(numericEditor, JalnorexNumericEditor).DBValue
            data.Item(String.Format("{0}Kbn", ctrlName)) = numericEditor.IsOverWrite

        Next

        For Each numericEditor As JalnorexNumericEditor In m_numericEditors
            ' Read-only editors are skipped, so their row values stay as ShowData found them.
            If numericEditor.ReadOnly <> True Then
                data.Item(numericEditor.Name.Replace("txt", "")) = numericEditor.DBValue
            End If
        Next

        ' The taxable-period dates are not saved here, because they come from the return row and
        ' are shown read-only.
        data.NFromTaishoKikan = txtFromTaishoKikan.DBValue
        data.NFromTaishoKikanKbn = txtFromTaishoKikan.IsOverWrite
        data.NToTaishoKikan = txtToTaishoKikan.DBValue
        data.NToTaishoKikanKbn = txtToTaishoKikan.IsOverWrite


        data.NJigyoName1 = txtJigyoName1.DBValue
        data.NJigyoName2 = txtJigyoName2.DBValue

    End Sub

    ''' <summary>
    ''' 終了処理
    ''' </summary>
    Private Sub PurchaseTaxCalcForm_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' Drops the controller and both arrays, so any call to ShowData or SetData after disposal
        ' would fail on Nothing.
        Me.shzOverWriteControler = Nothing
        Me.m_resultNumericEditors = Nothing
        Me.m_numericEditors = Nothing
    End Sub

End Class
