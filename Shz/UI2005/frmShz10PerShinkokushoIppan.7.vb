' Moves the consumption-tax return page's inputs between its controls and the shared result
' dataset, and handles page focus, a pre-check on taxable sales, and the label that lists the
' sheets to be printed. SetData copies each control into row 0 of the return table, and a few
' tax-accountant fields into row 0 of the common base table. PageAfterSelect and HasKojoCalcError
' both branch on the base row's ShinkokushoYoshikiKbn, so both rely on that row being present and
' filled. SetShuturyokuYoshiki reads only the form-2 option buttons and IsHojinKomonsaki, and
' rewrites the label text each time it runs.
Imports Jalnorex.Ixvorio.Framework.UI
Imports System.Text
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005

Partial Public Class frmShz10PerShinkokushoIppan
    Inherits frmShz8PerTreePageBase

    '************************************************
    ' 機能      :申告書 - データ設定処理
    '
    ' 返り値　　: なし   
    '
    ' 機能説明  : 
    '
    ' 備考      : 
    '
    '************************************************
    Friend Overrides Sub SetData()

        ' Both rows are taken at index 0, so each table must already hold a row, or this line
        ' throws. SetData only fills these in-memory rows; no saving happens in this method.
        Dim row As Shz10PerShinkokushoIppanData.T_Shz10PerShinkokushoIppanRow = _
        CommonDS.Shz10PerShinkokushoIppan.T_Shz10PerShinkokushoIppan(0)

        Dim rowShzBase As ShzBaseData.T_ShzBaseRow = CommonDS.ShzBaseData.T_ShzBase(0)

        '新型コロナ時の期限延長
        row.CoronaKbn = chkNewCoronaKigenEnchoKbn.Checked

        '入力可
        '入力をDBに設定
        '入力不要項目，入力不可項目は帳票設計時固定値設定へ記載
        row.NRangaiUpper1 = txtRangaiUpper1.DBValue
        row.NRangaiUpper2 = txtRangaiUpper2.DBValue
        row.NZeimuShochoName = txtZeimuShochoName.DBValue
        row.ZeimuShochoNameKbn = txtZeimuShochoName.IsOverWrite
        ' Any state other than option 1 being checked stores "0", including when neither option is
        ' checked.
        row.NozeichiAddressInyoMotoKbn = If(optNozeichiAddressInyoMotoKbn1.Checked = True, "1", "0")
        row.NNozeichiAddress1 = txtNozeichiAddress1.DBValue
        row.NNozeichiAddress2 = txtNozeichiAddress2.DBValue
        ' Only the first address textbox's IsOverWrite is recorded, and that one flag covers both
        ' address lines.
        row.NozeichiAddressKbn = txtNozeichiAddress1.IsOverWrite
        row.NNozeichiTel = txtNozeichiTel.DBValue
        row.NozeichiTelKbn = txtNozeichiTel.IsOverWrite
        row.NYagoFurigana = txtYagoFurigana.DBValue
        row.YagoFuriganaKbn = txtYagoFurigana.IsOverWrite
        row.NYago = txtYago.DBValue
        row.YagoKbn = txtYago.IsOverWrite
        row.NDaihyoshaFurigana = txtDaihyoshaFrigana.DBValue
        row.DaihyoshaFuriganaKbn = txtDaihyoshaFrigana.IsOverWrite
        row.NDaihyoshaName = txtDaihyoshaName.DBValue
        row.DaihyoshaNameKbn = txtDaihyoshaName.IsOverWrite
        row.NShokan = txtShokan.DBValue
        row.NYohi = txtYohi.DBValue
        row.NFromKazeiKikan = txtFromKazeiKikan.DBValue
        row.NToKazeiKikan = txtToKazeiKikan.DBValue
        row.ShinkokushoKbn = NStr(ShzUICommon.GetSelectedComboValue(cboShinkokushoKbn), False)
        row.NFromChukanShinkokuKikan = txtFromChukanShinkokuKikan.DBValue
        row.NToChukanShinkokuKikan = txtToChukanShinkokuKikan.DBValue
        '一般申告書第一表
        row.NIppanKingaku1 = txtIppanKingaku1.DBValue
        row.IppanKingaku1Kbn = txtIppanKingaku1.IsOverWrite
        row.NIppanKingaku2 = txtIppanKingaku2.DBValue
        row.IppanKingaku2Kbn = txtIppanKingaku2.IsOverWrite
        row.NIppanKingaku3 = txtIppanKingaku3.DBValue
        row.IppanKingaku3Kbn = txtIppanKingaku3.IsOverWrite
        row.NIppanKingaku4 = txtIppanKingaku4.DBValue
        row.IppanKingaku4Kbn = txtIppanKingaku4.IsOverWrite
        row.NIppanKingaku5 = txtIppanKingaku5.DBValue
        row.IppanKingaku5Kbn = txtIppanKingaku5.IsOverWrite
        row.NIppanKingaku6 = txtIppanKingaku6.DBValue
        row.IppanKingaku6Kbn = txtIppanKingaku6.IsOverWrite
        row.NIppanKingaku7 = txtIppanKingaku7.DBValue
        row.NIppanKingaku8 = txtIppanKingaku8.DBValue
        row.NIppanKingaku9 = txtIppanKingaku9.DBValue
        row.NIppanKingaku10 = txtIppanKingaku10.DBValue
        row.NIppanKingaku11 = txtIppanKingaku11.DBValue
        row.NIppanKingaku12 = txtIppanKingaku12.DBValue
        row.NIppanKingaku13 = txtIppanKingaku13.DBValue
        row.NIppanKingaku14 = txtIppanKingaku14.DBValue
        row.NIppanKingaku15 = txtIppanKingaku15.DBValue
        row.IppanKingaku15Kbn = txtIppanKingaku15.IsOverWrite
        row.NIppanKingaku16 = txtIppanKingaku16.DBValue
        row.IppanKingaku16Kbn = txtIppanKingaku16.IsOverWrite
        row.NIppanKingaku17 = txtIppanKingaku17.DBValue
        row.IppanKingaku17Kbn = txtIppanKingaku17.IsOverWrite
        row.NIppanKingaku18 = txtIppanKingaku18.DBValue
        row.IppanKingaku18Kbn = txtIppanKingaku18.IsOverWrite
        row.NIppanKingaku19 = txtIppanKingaku19.DBValue
        row.NIppanKingaku20 = txtIppanKingaku20.DBValue
        row.NIppanKingaku21 = txtIppanKingaku21.DBValue
        row.NIppanKingaku22 = txtIppanKingaku22.DBValue
        row.NIppanKingaku23 = txtIppanKingaku23.DBValue
        row.NIppanKingaku24 = txtIppanKingaku24.DBValue
        row.NIppanKingaku25 = txtIppanKingaku25.DBValue
        ''26
        row.NIppanKingaku26 = txtIppanKingaku26.DBValue
        row.IppanKingaku26Kbn = txtIppanKingaku26.IsOverWrite
        '課税標準額に対する消費税額_経過措置対応_合計差引税額(付表２－１～3_控除額)の事前チェックフラグ設定
        row.KappuKijunYuko = chkKappuKijunYuko.Checked
        row.KappuKijunMuko = chkKappuKijunMuko.Checked
        row.NobebaraiKijunYuko = chkNobebaraiKijunYuko.Checked
        row.NobebaraiKijunMuko = chkNobebaraiKijunMuko.Checked
        row.KojiShinkoKijunYuko = chkKojiShinkoKijunYuko.Checked
        row.KojiShinkoKijunMuko = chkKojiShinkoKijunMuko.Checked
        row.GenkinShugiYuko = chkGenkinShugiYuko.Checked
        row.GenkinShugiMuko = chkGenkinShugiMuko.Checked
        row.TokureiYuko = chkTokureiYuko.Checked
        row.TokureiMuko = chkTokureiMuko.Checked
        '課税標準額に対する消費税額の計算の特例の計算区分選択
        If optKoujoZeigakuCalc1.Checked = True Then
            row.KoujoZeigakuCalc = "1"
        ElseIf optKoujoZeigakuCalc2.Checked = True Then
            row.KoujoZeigakuCalc = "2"
        ElseIf optKoujoZeigakuCalc3.Checked = True Then
            row.KoujoZeigakuCalc = "3"
        End If
        '基準期間の課税売上額
        row.NKijunkikanKazeiuriage = txtKijunkikanKazeiuriage.DBValue
        '還付請求の口座振込「金融機関」
        row.BankName = cboBankName.Text
        row.BankKbn = NStr(ShzUICommon.GetSelectedComboValue(cboBankKbn), False)
        '還付請求の口座振込「金融機関支店」
        row.NShitenName = txtShitenName.DBValue
        row.ShitenKbn = NStr(ShzUICommon.GetSelectedComboValue(cboShitenKbn), False)
        '還付請求の口座振込「口座」
        row.YokinName = cboYokinName.Text
        row.NKozaBango = txtKozaBango.DBValue
        '還付請求の口座振込「預金番号等」
        row.NYokinNo1 = txtYokinNo1.DBValue
        row.NYokinNo2 = txtYokinNo2.DBValue
        '還付請求の口座振込「郵便局名等」
        row.NYubinkyokuName = txtYubinkyokuName.DBValue

        '税理士等が作成している場合
        '固定値設定項目
        '項目名+Kbn = True
        '項目名    = Null

        '担当者
        rowShzBase.NZeirishiJimushoNameKbn = txtJimushoName.IsOverWrite
        rowShzBase.NZeirishiJimushoName = txtJimushoName.DBValue
        '名称
        rowShzBase.NZeirishiNameKbn = txtZeirishiName.IsOverWrite
        rowShzBase.NZeirishiName = txtZeirishiName.DBValue
        '電話番号
        rowShzBase.NZeirishiTelKbn = txtZeirishiTel.IsOverWrite
        rowShzBase.NZeirishiTel = txtZeirishiTel.DBValue

        '申告書第一表：税理士法施行前付記事項_税理士法第30条に定める書面提出（チェックボックスとして1をセット）
        row.NZeirishiho30Jo = NBool(ShzUICommon.GetSelectedComboValue(txtZeirishiho30JoKbn))
        row.Zeirishiho30JoKbn = txtZeirishiho30JoKbn.IsOverWrite
        '申告書第一表：税理士法施行前付記事項_税理士法第33条の2に定める書面添付（チェックボックスとして1をセット）
        row.NZeirishiho33Jo2 = NBool(ShzUICommon.GetSelectedComboValue(txtZeirishiho33Jo2Kbn))
        row.Zeirishiho33Jo2Kbn = txtZeirishiho33Jo2Kbn.IsOverWrite
        '割賦基準の適用あり:なし
        row.NRangaiLower1 = txtRangaiLower1.DBValue
        row.NRangaiLower2 = txtRangaiLower2.DBValue
        ' 申告書(2) ラジオボタン設定
        If Me.optShinkokushoYoshiki2Kbn0.Checked = True Then
            row.ShinkokushoYoshiki2Kbn = "0"
        ElseIf Me.optShinkokushoYoshiki2Kbn1.Checked = True Then
            row.ShinkokushoYoshiki2Kbn = "1"
        End If
        '申告書「振りかえに伴う継続適用」・「口座振り替え依頼に伴う還付額の差し引き」
        row.FurikaeKeizokuKbn = Me.chkFurikaeKeizokuKbn.Checked
        ''口座差し引き登録
        row.KozaDoiKbn = Me.AccountChangeCheck.Checked

        '通知希望の有無
        row.TsuchiKiboKbn = Me.chkTsuchiKiboKbn.Checked

        '最終更新者
        row.LastUpdateUserID = UserContext.User.UserID

    End Sub


    '************************************************
    ' 機能      :ページ選択後処理
    '
    ' 返り値　　: なし
    '
    ' 機能説明  : 
    '
    ' 備考      : 
    '
    '************************************************
    Protected Overrides Sub PageAfterSelect()
        ' Base processing runs first, so the focus chosen below is the one that takes effect.
        MyBase.PageAfterSelect()

        ''初期フォーカス表示
        If CommonDS.ShzBaseData.T_ShzBase(0).ShinkokushoYoshikiKbn = "5" Then
            ''令和２年１０月課税期間分
            If optShinkokushoYoshiki2Kbn1.Checked = True Then
                optShinkokushoYoshiki2Kbn1.Select()
            ElseIf Me.optShinkokushoYoshiki2Kbn0.Checked = True Then
                Me.optShinkokushoYoshiki2Kbn0.Select()
            End If
        Else
            ''平成２８版
            Me.txtRangaiUpper1.Select()
        End If

    End Sub

    ''' <summary>
    ''' 控除金額ラジオボタン選択時のフォーカス変更処理
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub SetFocusZengakuKojo()

        ' Moves focus to the third deduction-calculation option button.
        Me.optKoujoZeigakuCalc3.Focus()

    End Sub

    ''' <summary>
    ''' Inside this function the parameter commonDs hides the form's CommonDS, because Visual Basic
    ''' names ignore case. The checks therefore run against the dataset passed in. The function
    ''' returns True only when it has shown an error message.
    ''' </summary>
    Protected Function HasKojoCalcError(ByVal commonDs As ShzCommonResultData) As Boolean

        HasKojoCalcError = False

        '欄内消費税額計算
        Dim msgID As String = String.Empty
        Dim userMode As String

        ' The style code picks the check. "4" runs Check10PerKazeiUriage on the return and
        ' schedule 2-1, and "5" runs CheckVR030KazeiUriage with the base data and schedules 2-1
        ' and 2-3. Any other code runs no check and returns False. For example, code "5" with a
        ' check result of "2" selects Shz_Err_95PerUnder.
        If commonDs.ShzBaseData.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("4") Then
            userMode = ShzUICommon.Check10PerKazeiUriage(Me.UserContext, commonDs.Shz10PerShinkokushoIppan, commonDs.Shz10PerFhyo2_1Ippan)

            ' A check result of "1" or "2" maps to a message ID. Any other result leaves msgID
            ' empty, so nothing is shown.
            Select Case userMode
                Case "1"
                    msgID = "Shz_Err_5OkuOver"
                Case "2"
                    msgID = "Shz_Err_95PerUnder"
            End Select
        ElseIf commonDs.ShzBaseData.T_ShzBase(0).ShinkokushoYoshikiKbn.Equals("5") Then
            userMode = ShzUICommon.CheckVR030KazeiUriage(Me.UserContext, commonDs.ShzBaseData, commonDs.Shz10PerShinkokushoIppan, commonDs.ShzVR030Fhyo2_1Ippan, commonDs.ShzVR030Fhyo2_3Ippan)

            Select Case userMode
                Case "1"
                    msgID = "Shz_Err_5OkuOver"
                Case "2"
                    msgID = "Shz_Err_95PerUnder"
            End Select
        End If


        ' The message is shown before the function returns True; the six trailing arguments are
        ' passed as empty strings.
        If String.IsNullOrEmpty(msgID) = False Then
            UIUtil.ShowMessage(Me.UserContext, msgID, "", "", "", "", "", "")
            HasKojoCalcError = True
        End If


    End Function

    Friend Sub SetShuturyokuYoshiki()
        Dim sb As New StringBuilder

        ''初期化
        sb.Length = 0
        sb.Append("以下の用紙が出力されます。")
        sb.Append(vbNewLine)

        ' There are three cases. Option 1 checked with IsHojinKomonsaki True lists the first table
        ' on the 令和元年 sheet and the second on the 令和四年 sheet. Option 1 checked without it lists
        ' both on 令和四年 sheets. Any other state, including neither option checked, lists both on
        ' 令和元年 sheets.
        If Me.optShinkokushoYoshiki2Kbn1.Checked = True AndAlso IsHojinKomonsaki() Then
            sb.Append("　第一表 令和元年十月一日以後終了課税期間分の用紙")
            sb.Append(vbNewLine)
            sb.Append("　第二表 令和四年四月一日以後終了課税期間分の用紙")
        ElseIf Me.optShinkokushoYoshiki2Kbn1.Checked = True Then
            ''令和2年10月課税期間分
            sb.Append("　第一表 令和四年四月一日以後終了課税期間分の用紙")
            sb.Append(vbNewLine)
            sb.Append("　第二表 令和四年四月一日以後終了課税期間分の用紙")
        Else
            ''平成28年度版
            sb.Append("　第一表 令和元年十月一日以後終了課税期間分の用紙")
            sb.Append(vbNewLine)
            sb.Append("　第二表 令和元年十月一日以後終了課税期間分の用紙")
        End If

        ' The label's whole text is replaced on each call, so repeated calls never pile up lines.
        lblShuturyokuYoshiki.Text = sb.ToString()

    End Sub

End Class
