' Handles user edits on a tax-return entry page. It copies a chosen source address into the page's
' address fields through the overwrite controller, and it keeps the paired overwrite checks of the
' two address lines and the two furigana lines in step. It also makes pairs of yes/no check
' editors behave as radio buttons, re-runs data collection and calculation when
' deduction-calculation options change, and fills branch, deposit type and account number from the
' chosen bank. Most handlers act only on genuine user changes, tested through ActiveControl,
' Checked or the m_IsInitialized, m_IsPageAfterSelecting and m_isFinishedLoading flags. Each
' handler catches its own exceptions and shows them with UIUtil.ShowErrorMessage instead of
' letting them leave the event.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class frmShzVR051ShinkokushoIppan
    Inherits frmShz8PerTreePageBase

#Region " Declaration "
#End Region

#Region " 申告者住所、個人事業者情報の「住所を印字する帳票の住所を印字する元区分」が変わった時 "
''' <summary>
''' When the user checks one of the two address-source options for an individual client, the handler
''' reads zip code, two address lines, two furigana lines and phone number from the first
''' client-info row. Each value goes to m_overWriteControler.Add with the field's current value and
''' overwrite flag. The zip code and phone pass through UIUtil.SetZipText and SetTelText first, and
''' the zip field's current value comes from Text rather than DBValue.
''' </summary>
Private Sub optNozeichiAddressInyoMotoKbn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
Handles optNozeichiAddressInyoMotoKbn0.CheckedChanged, optNozeichiAddressInyoMotoKbn1.CheckedChanged

    Try

        Dim shzKomonsakiRow As Shz.Data2005.ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow
        Dim nZipCode As Object
        Dim nAddress1 As Object
        Dim nAddress2 As Object
        Dim nAddrFurigana1 As Object
        Dim nAddrFurigana2 As Object

        Dim selRadio As Framework.UI.JalnorexRadioButton

        selRadio = CType(sender, Framework.UI.JalnorexRadioButton)

        ' Only individual clients are handled; for others nothing is copied.
        If Not IsKojinKomonsaki() Then Exit Sub
        ' Changes set from code, or raised while another control has focus, are ignored because
        ' the sender must be the focused control.
        If Me.ActiveControl IsNot selRadio Then Exit Sub
        ' Switching options raises CheckedChanged on both radios; only the one becoming checked
        ' goes on.
        If Not selRadio.Checked Then Exit Sub

        ' Expects at least one client-info row; an empty table throws into the Catch below.
        shzKomonsakiRow = CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo.Item(0)

        ' If neither option is checked, these empty values are what reach the overwrite
        ' controller.
        nZipCode = String.Empty
        nAddress1 = String.Empty
        nAddress2 = String.Empty
        nAddrFurigana1 = String.Empty
        nAddrFurigana2 = String.Empty
        Dim TelNo As String
        TelNo = String.Empty

        '申告者住所
        If Me.optNozeichiAddressInyoMotoKbn1.Checked Then
            ' Option 1 takes the filer's own address and first phone number.
            nZipCode = shzKomonsakiRow.NZipCode
            nAddress1 = shzKomonsakiRow.NAddress1
            nAddress2 = shzKomonsakiRow.NAddress2
            nAddrFurigana1 = shzKomonsakiRow.NAddressFurigana1
            nAddrFurigana2 = shzKomonsakiRow.NAddressFurigana2
            TelNo = shzKomonsakiRow.Tel1
            '個人事業者情報 代表者住所
        ElseIf Me.optNozeichiAddressInyoMotoKbn0.Checked Then
            ' Option 0 takes the representative's address and phone number.
            nZipCode = shzKomonsakiRow.NDaihyoshaZipCode
            nAddress1 = shzKomonsakiRow.NDaihyoshaAddress1
            nAddress2 = shzKomonsakiRow.NDaihyoshaAddress2
            nAddrFurigana1 = shzKomonsakiRow.NDaihyoshaAddressFurigana1
            nAddrFurigana2 = shzKomonsakiRow.NDaihyoshaAddressFurigana2
            TelNo = shzKomonsakiRow.DaihyoshaTel
        End If

        '郵便番号
        m_overWriteControler.Add(txtNozeichiYubin _
            , txtNozeichiYubin.Text _
            , UIUtil.SetZipText(nZipCode) _
            , txtNozeichiYubin.IsOverWrite)
        '住所１
        m_overWriteControler.Add(txtNozeichiAddress1 _
            , txtNozeichiAddress1.DBValue _
            , nAddress1 _
            , txtNozeichiAddress1.IsOverWrite)
        '住所２
        m_overWriteControler.Add(txtNozeichiAddress2 _
            , txtNozeichiAddress2.DBValue _
            , nAddress2 _
            , txtNozeichiAddress2.IsOverWrite)
        '住所フリカナ１
        m_overWriteControler.Add(txtNozeichiAddressFurigana1 _
            , txtNozeichiAddressFurigana1.DBValue _
            , nAddrFurigana1 _
            , txtNozeichiAddressFurigana1.IsOverWrite)
        '住所フリカナ２
        m_overWriteControler.Add(txtNozeichiAddressFurigana2 _
            , txtNozeichiAddressFurigana2.DBValue _
            , nAddrFurigana2 _
            , txtNozeichiAddressFurigana2.IsOverWrite)
        '電話番号
        m_overWriteControler.Add(txtNozeichiTel _
            , txtNozeichiTel.DBValue _
            , UIUtil.SetTelText(TelNo) _
            , txtNozeichiTel.IsOverWrite)

    Catch ex As Exception
        ' Errors are reported with OK only, and the handler then returns normally.
        UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
    End Try
End Sub
#End Region

#Region " 住所の上書きチェックボックスが変わった時 "
''' <summary>
''' Keeps the overwrite checks of the two address lines equal: when the user toggles one and the two
''' flags differ, m_overWriteControler.ChangeOverWrite is called while the other editor holds focus.
''' </summary>
Private Sub NozeichiAddressOverWriteCheckedChanged() _
Handles txtNozeichiAddress1.OverWriteCheckedChanged, txtNozeichiAddress2.OverWriteCheckedChanged

    Try

        Dim activeCheckEditor As Framework.UI.JalnorexResultTextEditor = Nothing
        Dim inactiveCheckEditor As Framework.UI.JalnorexResultTextEditor = Nothing

        ' Focus tells which editor the user toggled; with focus anywhere else the handler does
        ' nothing.
        If Me.ActiveControl Is txtNozeichiAddress1 Then
            activeCheckEditor = txtNozeichiAddress1
            inactiveCheckEditor = txtNozeichiAddress2

        ElseIf Me.ActiveControl Is txtNozeichiAddress2 Then
            activeCheckEditor = txtNozeichiAddress2
            inactiveCheckEditor = txtNozeichiAddress1

        Else
            '自分側のイベントが動く時はなにもしない
            Return
        End If

        '両方の上書きチェックを連動させる
        If Me.txtNozeichiAddress1.IsOverWrite <> Me.txtNozeichiAddress2.IsOverWrite Then

            '上書きチェックを連動する際、直前に別のコントロールにフォーカスを移して、
            'LostFocusイベントが発生したコントロールでチェックがOFFになるのを避ける
            Me.ActiveControl = inactiveCheckEditor
            ' ChangeOverWrite takes no arguments, so the focus set just before is the only context
            ' this handler gives it; keep this order of steps.
            m_overWriteControler.ChangeOverWrite()

            Me.ActiveControl = activeCheckEditor
        End If

    Catch ex As Exception
        UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
    End Try

End Sub
#End Region

#Region " 住所フリガナ上書きチェックボックスが変わった時 "
''' <summary>
''' Same linkage as for the address lines, applied to the two furigana editors.
''' </summary>
Private Sub NozeichiAddressFuriganaOverWriteCheckedChanged() _
Handles txtNozeichiAddressFurigana1.OverWriteCheckedChanged, txtNozeichiAddressFurigana2.OverWriteCheckedChanged

    Try

        Dim activeCheckEditor As Framework.UI.JalnorexResultTextEditor = Nothing
        Dim inactiveCheckEditor As Framework.UI.JalnorexResultTextEditor = Nothing

        ' As with the address pair, focus on neither furigana editor means the event is ignored.
        If Me.ActiveControl Is txtNozeichiAddressFurigana1 Then
            activeCheckEditor = txtNozeichiAddressFurigana1
            inactiveCheckEditor = txtNozeichiAddressFurigana2

        ElseIf Me.ActiveControl Is txtNozeichiAddressFurigana2 Then
            activeCheckEditor = txtNozeichiAddressFurigana2
            inactiveCheckEditor = txtNozeichiAddressFurigana1

        Else
            '自分側のイベントが動く時はなにもしない
            Return
        End If

        '両方の上書きチェックを連動させる
        If Me.txtNozeichiAddressFurigana1.IsOverWrite <> Me.txtNozeichiAddressFurigana2.IsOverWrite Then

            '上書きチェックを連動する際、直前に別のコントロールにフォーカスを移して、
            'LostFocusイベントが発生したコントロールでチェックがOFFになるのを避ける
            Me.ActiveControl = inactiveCheckEditor
            m_overWriteControler.ChangeOverWrite()

            Me.ActiveControl = activeCheckEditor
        End If

    Catch ex As Exception
        UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
    End Try

End Sub
#End Region

#Region " 割賦基準を適用する「有」「無」チェックボックスが変わった時 "

''' <summary>
''' Makes the yes and no check editors for the installment-sales basis act as a two-way choice. It
''' passes both editors, yes first, and the sender to CheckEditorCheckedChangeAsRadioButton.
''' </summary>
Private Sub KappuKijunTekiyoCheckBoxCheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkKappuKijunMuko.CheckedChanged, chkKappuKijunYuko.CheckedChanged
    Try
        Dim targetCheckEditor(1) As Framework.UI.JalnorexCheckEditor
        targetCheckEditor(0) = Me.chkKappuKijunYuko
        targetCheckEditor(1) = Me.chkKappuKijunMuko

        Me.CheckEditorCheckedChangeAsRadioButton(targetCheckEditor, sender)

    Catch ex As Exception
        UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
    End Try

End Sub

#End Region

#Region " 延べ払基準を適用する「有」「無」チェックボックスが変わった時 "

''' <summary>
''' Same two-way behaviour for the deferred-payment basis pair, yes first.
''' </summary>
Private Sub NobebaraiKijunTekiyoCheckBoxCheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkNobebaraiKijunMuko.CheckedChanged, chkNobebaraiKijunYuko.CheckedChanged
    Try
        Dim targetCheckEditor(1) As Framework.UI.JalnorexCheckEditor
        targetCheckEditor(0) = Me.chkNobebaraiKijunYuko
        targetCheckEditor(1) = Me.chkNobebaraiKijunMuko

        Me.CheckEditorCheckedChangeAsRadioButton(targetCheckEditor, sender)

    Catch ex As Exception
        UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
    End Try

End Sub

#End Region

#Region " 工事進行基準を適用する「有」「無」チェックボックスが変わった時 "

''' <summary>
''' Same two-way behaviour for the construction-progress basis pair.
''' </summary>
Private Sub KojiShinkoKijunTekiyoCheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkKojiShinkoKijunYuko.CheckedChanged, chkKojiShinkoKijunMuko.CheckedChanged
    Try
        Dim targetCheckEditor(1) As Framework.UI.JalnorexCheckEditor
        targetCheckEditor(0) = Me.chkKojiShinkoKijunYuko
        targetCheckEditor(1) = Me.chkKojiShinkoKijunMuko
        Me.CheckEditorCheckedChangeAsRadioButton(targetCheckEditor, sender)

    Catch ex As Exception
        UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
    End Try
End Sub

#End Region

#Region " 現金主義会計を適用する「有」「無」チェックボックスが変わった時 "

''' <summary>
''' Same two-way behaviour for the cash-basis accounting pair.
''' </summary>
Private Sub GenkinShugiTekiyoCheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkGenkinShugiYuko.CheckedChanged, chkGenkinShugiMuko.CheckedChanged
    Try
        Dim targetCheckEditor(1) As Framework.UI.JalnorexCheckEditor
        targetCheckEditor(0) = Me.chkGenkinShugiYuko
        targetCheckEditor(1) = Me.chkGenkinShugiMuko
        Me.CheckEditorCheckedChangeAsRadioButton(targetCheckEditor, sender)

    Catch ex As Exception
        UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
    End Try
End Sub

#End Region

#Region " 特例計算を適用する「有」「無」チェックボックスが変わった時 "
'21/11/01 Ⅲ.総額計算の特例規定 追加対応 -Start-
Private Sub TokureiTekiyoCheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkTokureiYuko.CheckedChanged, chkTokureiMuko.CheckedChanged
    ' Same two-way behaviour for the special-calculation pair.
    Try
        Dim targetCheckEditor(1) As Framework.UI.JalnorexCheckEditor
        targetCheckEditor(0) = Me.chkTokureiYuko
        targetCheckEditor(1) = Me.chkTokureiMuko
        Me.CheckEditorCheckedChangeAsRadioButton(targetCheckEditor, sender)

    Catch ex As Exception
        UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
    End Try
End Sub
'21/11/01 Ⅲ.総額計算の特例規定 追加対応 -End-
#End Region

#Region " 控除税額の計算方法選択時 "
''' <summary>
''' 控除税額の計算方法のラジオボタン選択時、前回選択されていたラジオボタンを保存する
''' </summary>
''' <param name="sender"></param>
''' <param name="e"></param>
Private Sub optKoujoZeigakuCalc_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
Handles optKoujoZeigakuCalc3.CheckedChanged, optKoujoZeigakuCalc2.CheckedChanged, optKoujoZeigakuCalc1.CheckedChanged, optNiwaritokureiKbn.CheckedChanged
    ' The radios here share one handler. Choosing option 3 collects data with SetData, and if
    ' HasKojoCalcError reports an error, the previously stored option is checked and focused
    ' again. Choosing the two-tenths special option runs SetData, ExecAutoCalc and ShowData in
    ' that order, so the calculation uses the current screen and the screen then shows its
    ' results.
    Try
        Dim customCheckEditor As Framework.UI.JalnorexRadioButton = CType(sender, Framework.UI.JalnorexRadioButton)
        ' The radio being unchecked also raises the event; only the newly checked one is handled.
        If customCheckEditor.Checked Then
            If customCheckEditor Is optKoujoZeigakuCalc3 Then

                ' Skipped before initialization and while a page is being selected, so showing
                ' saved data with option 3 set neither validates nor reverts.
                If m_IsInitialized AndAlso Not m_IsPageAfterSelecting Then
                    ' データ収集
                    SetData()

                    If HasKojoCalcError(CommonDS) Then
                        ' 「仮計算」を選択している時には以前に選択していたラジオボタンに戻す
                        m_beforeSelectedKoujoZeigakuCalc.Checked = True
                        m_beforeSelectedKoujoZeigakuCalc.Focus()
                    End If
                End If
            Else
                ' This handler stores only options other than option 3, including the two-tenths
                ' special one, as the target to revert to.
                m_beforeSelectedKoujoZeigakuCalc = customCheckEditor

            End If

            '（１）２割特例のラジオ選択時、再計算
            If customCheckEditor Is Me.optNiwaritokureiKbn _
                AndAlso m_IsInitialized _
                AndAlso Not m_IsPageAfterSelecting _
                AndAlso Not (CommonDS Is Nothing) Then

                'データをセットする
                Me.SetData()

                '自動計算を実行する
                Me.ExecAutoCalc()

                'データを表示する
                Me.ShowData()
            End If
        End If
    Catch ex As Exception
        UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
    End Try

End Sub
#End Region

#Region " 銀行選択時 "
''' <summary>
''' Fills branch name, deposit type and account number from the bank row whose BankID matches the
''' selected item's value.
''' </summary>
Private Sub cboBankName_SelectedIndexChanged(sender As Object, e As EventArgs) _
Handles cboBankName.SelectedIndexChanged
    Try
        ' 画面ロード中の場合は、処理を行わない
        If Not m_isFinishedLoading Then
            ' Ignored while the screen is loading, so filling the combo box does not overwrite the
            ' saved bank details.
            Return
        End If
        ' A cleared selection leaves the bank fields unchanged.
        If cboBankName.SelectedItem Is Nothing Then Return
        Dim bankDataRows As Shz.Data2005.ShzKomonsakiBankData.M_CmmKomonsakiBankRow()
        ' The selected value goes into the filter without quotes, so it is read as a number. A
        ' missing row throws, and the Catch shows it.
        bankDataRows = CType(CommonDS.ShzKomonsakiBankData.M_CmmKomonsakiBank.Select(String.Format("BankID={0}", cboBankName.SelectedItem.Value)), Shz.Data2005.ShzKomonsakiBankData.M_CmmKomonsakiBankRow())

        ' If several rows match the ID, the first one is used.
        Dim bankDataRow As Shz.Data2005.ShzKomonsakiBankData.M_CmmKomonsakiBankRow = bankDataRows(0)

        '支店名
        txtShitenName.Text = bankDataRow.ShitenName
        Dim yokinDBValue As String
        ' A trailing two-character deposit suffix is cut so the type matches the combo item text,
        ' for example 普通預金 becomes 普通.
        If bankDataRow.YokinShubetsu.EndsWith("預金") Then
            yokinDBValue = bankDataRow.YokinShubetsu.Substring(0, bankDataRow.YokinShubetsu.Length - 2)

        Else
            yokinDBValue = bankDataRow.YokinShubetsu
        End If
        '預金種別
        cboYokinName.SelectedIndex = cboYokinName.FindStringExact(yokinDBValue.Trim.Replace(ChrW(&H3000), ""))

        ' With no exact match, FindStringExact gives -1. This happens even after trimming and
        ' removing full-width spaces (U+3000), and the deposit type then falls back to その他.
        If cboYokinName.SelectedIndex = -1 Then
            cboYokinName.DBValue = "その他"
        End If

        '口座番号
        txtKozaBango.Text = bankDataRow.KozaCode
        bankDataRow = Nothing

    Catch ex As Exception
        UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
    End Try
End Sub
#End Region

End Class
