' Loads one declaration record into the form's controls, pulling from the first row of each of
' several tables in CommonDS plus the client-info and accounting-contact tables. Text, dates,
' check boxes and radio buttons are set directly. Many name, address and amount fields are instead
' registered with shzOverWriteControler, together with a row value, a source value and the row's
' matching Kbn flag. After all values are placed, the stored declaration kind decides which amount
' boxes stay enabled. Fields disabled at that point are also cleared, which wipes values loaded
' earlier in the same call, so that block must stay last.
Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Shz.Data2005.Shz8perShinkokushoIppanData
Imports Jalnorex.Ixvorio.Shz.Data2005.Shz8perFhyo2IppanData
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzBaseData
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzKomonsakiKeiriTantoshaData
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzKomonsakiInfoData
Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class frmShz8PerShinkokushoIppan
    Inherits Jalnorex.Ixvorio.Shz.UI2005.frmShz8PerTreePageBase

    ''' <summary>
    ''' Reads from CommonDS and writes to controls and to _formatKindCode only. It saves nothing
    ''' back, so the tables must already hold the selected declaration before this runs.
    ''' </summary>
    Friend Overrides Sub ShowData()

        '-------------------------------------------------------------------------------
        '　テーブルデータの取得
        '-------------------------------------------------------------------------------

        'テーブルデータ設定
        Dim komonsakiInfoRow As M_CmmKomonsakiInfoRow = Me.CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0)
        ' The contact table may legitimately be empty, so it is guarded, unlike the other tables
        ' read here.
        Dim komonsakiTantoshaInfoRow As M_CmmKomonsakiKeiriTantoshaRow
        If Me.CommonDS.ShzKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha.Count = 0 Then
            ' NewM_CmmKomonsakiKeiriTantoshaRow builds a row with the table's schema without
            ' adding it to the table. This gives the contact-name registration further down a row
            ' to read when no contact exists, and leaves the table itself empty.
            komonsakiTantoshaInfoRow = Me.CommonDS.ShzKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha.NewM_CmmKomonsakiKeiriTantoshaRow
        Else
            ' When rows exist, only the first is used; any further contacts are ignored.
            komonsakiTantoshaInfoRow = Me.CommonDS.ShzKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha(0)
        End If
        ' The base, second-sheet and declaration tables are indexed at (0) without a count check.
        ' Each must hold at least one row, because indexing an empty DataRowCollection throws
        ' instead of returning Nothing.
        Dim baseData As T_ShzBaseRow '選択している申告書に対する申告書共通部データ

        '選択している申告書に対する申告書共通部データ
        baseData = Me.CommonDS.ShzBaseData.T_ShzBase(0)
        ' Kept in a class field rather than a local, so the sheet-format code outlives this call.
        ' The same value is tested again through baseData when amounts 5 and 6 are placed.
        _formatKindCode = baseData.FuhyoYoshikiKbn

        '選択している申告書に対する第2表データ
        Dim fhyo2Data As T_Shz8perFhyo2IppanRow '選択している申告書に対する第2表データ
        fhyo2Data = Me.CommonDS.Shz8perFhyo2Ippan.T_Shz8perFhyo2Ippan(0)
        '選択している申告書に対する申告書データ
        Dim target As T_Shz8perShinkokushoIppanRow '選択している申告書に対する申告書データ
        target = Me.CommonDS.Shz8perShinkokushoIppan.T_Shz8perShinkokushoIppan(0)

        ' Every dotted member inside this block reads from the declaration row, not from
        ' komonsakiInfoRow or baseData.
        With target
            '文字列を表示する項目
            txtRangaiUpper1.Text = .RangaiUpper1
            ' The upper margin lines are plain text and are not routed through the overwrite
            ' controller.
            txtRangaiUpper2.Text = .RangaiUpper2

            'whatsnewなし文字列を表示する項目
            shzOverWriteControler.Add(txtZeimuShochoName, .NZeimuShochoName, komonsakiInfoRow.NTeishutsusakiZeimushoName, .NZeimuShochoNameKbn)

            '法人個人共通部の表示制御
            If m_HojinKojinKbn = True Then
                '屋号等の表示制御(実体課税のみ)
                If .NozeichiAddressInyoMotoKbn.Equals("0") = True Then
                    ' With NozeichiAddressInyoMotoKbn = "0", address and phone are sourced from
                    ' the representative's data. With "1", the client's own address is used. Any
                    ' other value checks neither option and registers no address or phone fields
                    ' in this branch.
                    Me.optNozeichiAddressInyoMotoKbn0.Checked = True
                    ' Both address lines share the single NNozeichiAddressKbn flag, so their
                    ' override state moves together.
                    shzOverWriteControler.Add(txtNozeichiAddress1, .NNozeichiAddress1, komonsakiInfoRow.NDaihyoshaAddress1, .NNozeichiAddressKbn)
                    shzOverWriteControler.Add(txtNozeichiAddress2, .NNozeichiAddress2, komonsakiInfoRow.NDaihyoshaAddress2, .NNozeichiAddressKbn)
                    ' Only the phone source passes through UIUtil.SetTelText before registration;
                    ' the address sources are handed over as stored.
                    shzOverWriteControler.Add(txtNozeichiTel, .NNozeichiTel, UIUtil.SetTelText(komonsakiInfoRow.NDaihyoshaTel), .NNozeichiTelKbn)

                ElseIf .NozeichiAddressInyoMotoKbn.Equals("1") = True Then
                    Me.optNozeichiAddressInyoMotoKbn1.Checked = True
                    ' Same three fields as the "0" branch, but sourced from the client's own
                    ' address columns.
                    shzOverWriteControler.Add(txtNozeichiAddress1, .NNozeichiAddress1, komonsakiInfoRow.NAddress1, .NNozeichiAddressKbn)
                    shzOverWriteControler.Add(txtNozeichiAddress2, .NNozeichiAddress2, komonsakiInfoRow.NAddress2, .NNozeichiAddressKbn)
                    shzOverWriteControler.Add(txtNozeichiTel, .NNozeichiTel, UIUtil.SetTelText(komonsakiInfoRow.Tel1), .NNozeichiTelKbn)
                End If
                ' Trade-name furigana and trade name are registered after the address choice,
                ' whichever branch ran, as long as m_HojinKojinKbn is True.
                shzOverWriteControler.Add(txtYagoFurigana, .NYagoFurigana, komonsakiInfoRow.NYagoFurigana, .NYagoFuriganaKbn)
                shzOverWriteControler.Add(txtYago, .NYago, komonsakiInfoRow.NYago, .NYagoKbn)

            Else
                '納税地の表示制御(実体課税以外)
                shzOverWriteControler.Add(txtNozeichiAddress1, .NNozeichiAddress1, komonsakiInfoRow.NAddress1, .NNozeichiAddressKbn)
                ' When m_HojinKojinKbn is False, there is no choice of address source; the
                ' client's address columns are always used.
                shzOverWriteControler.Add(txtNozeichiAddress2, .NNozeichiAddress2, komonsakiInfoRow.NAddress2, .NNozeichiAddressKbn)
                shzOverWriteControler.Add(txtNozeichiTel, .NNozeichiTel, UIUtil.SetTelText(komonsakiInfoRow.NTel1), .NNozeichiTelKbn)
                ' In this branch the trade-name fields take the client name and its furigana as
                ' their source, since no separate trade name is consulted.
                shzOverWriteControler.Add(txtYagoFurigana, .NYagoFurigana, komonsakiInfoRow.NKomonsakiNameFurigana, .NYagoFuriganaKbn)
                shzOverWriteControler.Add(txtYago, .NYago, komonsakiInfoRow.NKomonsakiName, .NYagoKbn)
            End If
            ' The representative and contact names are registered on both paths of the
            ' m_HojinKojinKbn test.
            shzOverWriteControler.Add(txtDaihyoshaNameFrigana, .NDaihyoshaFurigana, komonsakiInfoRow.NDaihyoshaNameFurigana, .NDaihyoshaFuriganaKbn)
            shzOverWriteControler.Add(txtDaihyoshaName, .NDaihyoshaName, komonsakiInfoRow.NDaihyoshaName, .NDaihyoshaNameKbn)
            ' If the contact table was empty, this reads from the detached row created above.
            shzOverWriteControler.Add(txtKeiriTantoshaName, .NKeiriTantoshaName, komonsakiTantoshaInfoRow.NKeiriTantoshaName, .NKeiriTantoshaNameKbn)
            '税務署の使用欄の表示制御
            '振替納税依頼書送付区分（作成する／作成しない）
            Me.optShinkokushoSofuKbn0.Checked = Not .ShinkokushoSofuKbn
            ' The two options are driven from the one boolean ShinkokushoSofuKbn with opposite
            ' values, so exactly one of them ends up checked.
            Me.optShinkokushoSofuKbn1.Checked = .ShinkokushoSofuKbn
            ' NShokan and the values below are assigned through DBValue rather than Text.
            Me.txtShokan.DBValue = .NShokan
            ' Yohi is trimmed before display; the other text fields in this method are shown
            ' untrimmed.
            Me.txtYohi.DBValue = .Yohi.Trim
            ' The reference code comes from the client-info row, not from the declaration row.
            Me.txtSeiriCode.DBValue = komonsakiInfoRow.NSeiriCode
            'シーケンスNo.35の仕様変更による対応(セット方法を変更)
            If Not .IsFromKazeiKikanNull() AndAlso Me.txtFromKazeiKikan.Year = 0 AndAlso Me.txtFromKazeiKikan.Month = 0 AndAlso Me.txtFromKazeiKikan.Day = 0 Then
                ' The period start is copied only when the row holds a date and the control still
                ' shows year, month and day all zero. A date already in the control (for example,
                ' 2015/04/01 entered earlier) is left as it is.
                Me.txtFromKazeiKikan.DBValue = .NFromKazeiKikan
            End If
            ' The period end follows the same rule as the start: a non-null row date fills an
            ' empty control only.
            If Not .IsToKazeiKikanNull() AndAlso Me.txtToKazeiKikan.Year = 0 AndAlso Me.txtToKazeiKikan.Month = 0 AndAlso Me.txtToKazeiKikan.Day = 0 Then
                Me.txtToKazeiKikan.DBValue = .NToKazeiKikan
            End If
            '申告書の種類
            ShzUICommon.SelectComboBoxItem(Me.cboShinkokusho, .NShinkokushoKbn)
            '中間申告対象期間
            If Not .IsFromChukanShinkokuKikanNull() AndAlso Me.txtFromChukanShinkokuKikan.Year = 0 AndAlso Me.txtFromChukanShinkokuKikan.Month = 0 AndAlso Me.txtFromChukanShinkokuKikan.Day = 0 Then
                ' Interim-period dates use the same guard, so an interim date already in the
                ' control is not replaced.
                Me.txtFromChukanShinkokuKikan.DBValue = .NFromChukanShinkokuKikan
            End If
            ' The end of the interim period is guarded the same way as its start.
            If Not .IsToChukanShinkokuKikanNull() AndAlso Me.txtToChukanShinkokuKikan.Year = 0 AndAlso Me.txtToChukanShinkokuKikan.Month = 0 AndAlso Me.txtToChukanShinkokuKikan.Day = 0 Then
                Me.txtToChukanShinkokuKikan.DBValue = .NToChukanShinkokuKikan
            End If
            'whatsnewなし数字項目(マイナス金額の表示有)
            '一般会計適用額（1）
            If Me.UseOverWrite Then
                ' The form's UseOverWrite setting decides the path for amount 1. When it is on,
                ' the same row value is passed as both the stored and source value, with
                ' NIppanKingaku1Kbn as the flag.
                shzOverWriteControler.Add(txtIppanKingaku1, .NIppanKingaku1, .NIppanKingaku1, .NIppanKingaku1Kbn)
            Else
                ' Without overwrite, the amount is shown directly and its Kbn flag is not
                ' consulted.
                ShzUICommon.SetValue(txtIppanKingaku1, .NIppanKingaku1)
            End If

            '現金店頭売上・軽減売上
            '売上(収入)金額―現金割合(5)

            '売上(収入)金額―クレジット割合(6)
            If baseData.FuhyoYoshikiKbn.Equals("0") = True Then
                ' With sheet-format code "0", amounts 5 and 6 are shown as plain values. Any other
                ' code registers them with the overwrite controller, using their Kbn flags.
                ShzUICommon.SetValue(txtIppanKingaku5, .NIppanKingaku5)
                ShzUICommon.SetValue(txtIppanKingaku6, .NIppanKingaku6)
            Else
                ' As with the other numeric registrations, stored and source value are the same
                ' row column, so no outside value competes with it.
                shzOverWriteControler.Add(txtIppanKingaku5, .NIppanKingaku5, .NIppanKingaku5, .NIppanKingaku5Kbn)
                shzOverWriteControler.Add(txtIppanKingaku6, .NIppanKingaku6, .NIppanKingaku6, .NIppanKingaku6Kbn)
            End If
            'whatsnewなし数字項目(マイナス金額の表示無)
            '売上(収入)金額―売掛割合(2)
            shzOverWriteControler.Add(txtIppanKingaku2, .NIppanKingaku2, .NIppanKingaku2, .NIppanKingaku2Kbn)
            '売上(収入)金額―口座振替・振込割合(3)
            shzOverWriteControler.Add(txtIppanKingaku3, .NIppanKingaku3, .NIppanKingaku3, .NIppanKingaku3Kbn)
            '売上(収入)金額―電子マネー決済額(4)
            shzOverWriteControler.Add(txtIppanKingaku4, .NIppanKingaku4, .NIppanKingaku4, .NIppanKingaku4Kbn)
            'whatsnewなし数字項目(マイナス金額の表示有)
            '税率６．３％適用(7)
            ShzUICommon.SetValue(txtIppanKingaku7, .NIppanKingaku7)
            '税率８％適用(8)
            ShzUICommon.SetValue(txtIppanKingaku8, .NIppanKingaku8)
            '半券等特例適用額（９）
            ShzUICommon.SetValue(txtIppanKingaku9, .NIppanKingaku9)
            '差額付き領収証等特例適用額（10）
            ShzUICommon.SetValue(txtIppanKingaku10, .NIppanKingaku10)
            '軽減税率対象のみ適用(11)
            ShzUICommon.SetValue(txtIppanKingaku11, .NIppanKingaku11)
            '軽減税率対象のみ適用半券等特例適用額(12)
            ShzUICommon.SetValue(txtIppanKingaku12, .NIppanKingaku12)
            'whatsnewなし数字項目(マイナス金額の表示無)
            '非課税資産の輸出額等１０％(13)
            ShzUICommon.SetValue(txtIppanKingaku13, .NIppanKingaku13)
            '免税売上額等１０％(14)
            ShzUICommon.SetValue(txtIppanKingaku14, .NIppanKingaku14)
            '売上(収入)金額―割戻し金額(15)
            shzOverWriteControler.Add(txtIppanKingaku15, .NIppanKingaku15, .NIppanKingaku15, .NIppanKingaku15Kbn)
            '売上(収入)金額―売上値引金額(16)
            shzOverWriteControler.Add(txtIppanKingaku16, .NIppanKingaku16, .NIppanKingaku16, .NIppanKingaku16Kbn)
            '売上(収入)金額－固定資産売却等の控除金額(18)
            shzOverWriteControler.Add(txtIppanKingaku18, .NIppanKingaku18, .NIppanKingaku18, .NIppanKingaku18Kbn)
            '免税資産の譲渡額等６．３％(19)
            ShzUICommon.SetValue(txtIppanKingaku19, .NIppanKingaku19)
            '非課税資産の輸出額等６．３％(20)
            ShzUICommon.SetValue(txtIppanKingaku20, .NIppanKingaku20)
            '非課税資産の輸出額等８％(21)
            ShzUICommon.SetValue(txtIppanKingaku21, .NIppanKingaku21)
            '免税売上額等６．３％(22)
            ShzUICommon.SetValue(txtIppanKingaku22, .NIppanKingaku22)
            '免税売上額等８％(23)
            ShzUICommon.SetValue(txtIppanKingaku23, .NIppanKingaku23)
            '免税資産の譲渡額等８％(24)
            ShzUICommon.SetValue(txtIppanKingaku24, .NIppanKingaku24)
            '軽減税率対象求にかかる非課税資産の輸出額等１０％(25)
            ShzUICommon.SetValue(txtIppanKingaku25, .NIppanKingaku25)
            '軽減税率対象のみ免税売上額等１０％(26)
            ShzUICommon.SetValue(txtIppanKingaku26, .NIppanKingaku26)
            'チェックボックス制御

            '割賦基準の適用
            '●適用する
            Me.chkKappuKijunYuko.Checked = CBool(.KappuKijunYuko)
            '●適用しない
            Me.chkKappuKijunMuko.Checked = CBool(.KappuKijunMuko)

            '延払基準等の適用
            '●適用する
            Me.chkNobebaraiKijunYuko.Checked = CBool(.NobebaraiKijunYuko)
            '●適用しない
            Me.chkNobebaraiKijunMuko.Checked = CBool(.NobebaraiKijunMuko)

            '工事進行基準の適用
            '●適用する
            Me.chkKojiShinkoKijunYuko.Checked = CBool(.KojiShinkoKijunYuko)
            '●適用しない
            Me.chkKojiShinkoKijunMuko.Checked = CBool(.KojiShinkoKijunMuko)

            '現金主義会計の適用
            '●適用する
            Me.chkGenkinShugiYuko.Checked = CBool(.GenkinShugiYuko)
            '●適用しない
            Me.chkGenkinShugiMuko.Checked = CBool(.GenkinShugiMuko)

            '特例計算
            '●適用する
            Me.chkTokureiYuko.Checked = CBool(.TokureiYuko)
            '●適用しない
            Me.chkTokureiMuko.Checked = CBool(.TokureiMuko)

            'ラジオボタンセット
            '控除計算税額
            Select Case .KoujoZeigakuCalc
                ' Only "1", "2" and "3" check an option. Any other value, such as an empty string,
                ' falls through and leaves all three options in whatever state they already had,
                ' because nothing here unchecks them.
                Case "1"
                    '控除不足還付税額の計算を行った
                    Me.optKoujoZeigakuCalc1.Checked = True
                ' Each case checks a single option; the others are not touched here.
                Case "2"
                    '控除対象仕入税額等の計算表
                    Me.optKoujoZeigakuCalc2.Checked = True
                ' For the third option, the same rule applies: it is checked only on "3" and
                ' nothing is cleared.
                Case "3"
                    '個別対応方式又は一括比例配分方式によることとした課税期間の仕入控除税額の計算表
                    Me.optKoujoZeigakuCalc3.Checked = True
            End Select


            'whatsnewなし数字項目(マイナス金額の表示無)(空欄か否か項目)
            '課税標準額対する消費税額:３％適用
            Me.txtKazeiHyojunBlankKbn.DBValue = .NKazeiHyojunBlankKbn
            '課税標準額対する消費税額の合計額:３％適用
            shzOverWriteControler.Add(txtKazeiHyojun3PKingaku, .NKazeiHyojun3PKingaku, .NKazeiHyojun3PKingaku, .NKazeiHyojun3PKingakuKbn)
            '課税標準額対する消費税額の合計額:４％適用
            shzOverWriteControler.Add(txtKazeiHyojun4PKingaku, .NKazeiHyojun4PKingaku, .NKazeiHyojun4PKingaku, .NKazeiHyojun4PKingakuKbn)
            '課税標準額対する消費税額の合計額:６．３％適用
            shzOverWriteControler.Add(txtKazeiHyojun63PKingaku, .NKazeiHyojun6_3PKingaku, .NKazeiHyojun6_3PKingaku, .NKazeiHyojun6_3PKingakuKbn)
            'whatsnewなし数字項目(マイナス金額の表示無)
            'NKazeiHyojunBlankKingaku				課税標準額に対する消費税額:空欄金額					numeric(18,0)
            ShzUICommon.SetValue(txtKazeiHyojunBlankKingaku, .NKazeiHyojunBlankKingaku)
            '消費税額の合計額:3%適用
            shzOverWriteControler.Add(txtShohizei3PKingaku, .NShohizei3PKingaku, .NShohizei3PKingaku, .NShohizei3PKingakuKbn)
            '消費税額の合計額:4%適用
            shzOverWriteControler.Add(txtShohizei4PKingaku, .NShohizei4PKingaku, .NShohizei4PKingaku, .NShohizei4PKingakuKbn)
            '消費税額の合計額:6.3%適用
            shzOverWriteControler.Add(txtShohizei63PKingaku, .NShohizei6_3PKingaku, .NShohizei6_3PKingaku, .NShohizei6_3PKingakuKbn)
            'NShohizeiBlankKingaku				消費税額:空欄金額						numeric(18,0)
            ShzUICommon.SetValue(txtShohizeiBlankKingaku, .NShohizeiBlankKingaku)
            'ラジオボタン:消費税額の合計額('3%適用'と'4%適用'の空欄へのチェック制御)
            Me.txtChihoShohizeiBlankKbn.DBValue = .NChihoShohizeiBlankKbn
            'whatsnewなし数字項目(マイナス金額の表示無)
            'NChihoShohizei4PKingaku				地方消費税額 4%適用額						numeric(18,0)
            shzOverWriteControler.Add(txtChihoShohizei4PKingaku, .NChihoShohizei4PKingaku, .NChihoShohizei4PKingaku, .NChihoShohizei4PKingakuKbn)
            'NChihoShohizei6_3PKingaku					地方消費税額 6.3%適用額					numeric(18,0)
            shzOverWriteControler.Add(txtChihoShohizei6_3PKingaku, .NChihoShohizei6_3PKingaku, .NChihoShohizei6_3PKingaku, .NChihoShohizei6_3PKingakuKbn)
            'NChihoShohizeiBlankKingaku				地方消費税額 空欄金額					numeric(18,0)
            ShzUICommon.SetValue(txtChihoShohizeiBlankKingaku, .NChihoShohizeiBlankKingaku)
            '基準期間における課税標準額
            ShzUICommon.SetValue(txtKijunkikanKazeiuriage, .NKijunkikanKazeiuriage)
            '還付金の受取場所 - 銀行
            cboBankName.Text = .BankName
            '還付金の受取場所 - 銀行コンボ

            ShzUICommon.SelectComboBoxItem(cboBankKbn, .NBankKbn)
            '還付金の受取場所 - 支店
            txtShitenName.Text = .ShitenName

            ' The refund account fields below are plain text copies of row columns, with no
            ' overwrite handling or enable logic.
            ShzUICommon.SelectComboBoxItem(cboShitenKbn, .NShitenKbn)
            cboYokinName.Text = .YokinName
            txtKozaBango.Text = .KozaBango
            txtYokinNo1.Text = .YokinNo1
            txtYokinNo2.Text = .YokinNo2
            txtYubinkyokuName.Text = .YubinkyokuName
            txtRangaiLower1.Text = .RangaiLower1
            ' The lower margin lines close the value loading; everything after this only changes
            ' enablement.
            txtRangaiLower2.Text = .RangaiLower2
            '申告の種類によるactive変更
            If .ShinkokushoKbn.Equals("1") _
                        OrElse .ShinkokushoKbn.Equals("2") Then

                ' Declaration kinds "1" and "2" clear and disable amounts 13, 14, 24 and 25.
                ' Because this runs after SetValue, the row values just shown vanish from the
                ' display. Kind "2" also meets the next test, so it disables 4 + 7 = 11 boxes in
                ' total.
                txtIppanKingaku13.Clear()
                ' The enable call follows the Clear call for each box; the pair is repeated once
                ' per field.
                UIUtil.SetEnable(Me.txtIppanKingaku13, False)
                txtIppanKingaku14.Clear()
                UIUtil.SetEnable(Me.txtIppanKingaku14, False)
                txtIppanKingaku24.Clear()
                UIUtil.SetEnable(Me.txtIppanKingaku24, False)
                txtIppanKingaku25.Clear()
                UIUtil.SetEnable(Me.txtIppanKingaku25, False)
            Else
                ' For other kinds the four boxes are re-enabled. Boxes 13 and 24 use the default
                ' overload, while 14 and 25 get the AllHyphen text state.
                UIUtil.SetEnable(Me.txtIppanKingaku13)

                ' The overload with True and a TextState both enables the box and sets its display
                ' state.
                UIUtil.SetEnable(Me.txtIppanKingaku14, True, UIUtil.TextState.AllHyphen)
                UIUtil.SetEnable(Me.txtIppanKingaku24)
                UIUtil.SetEnable(Me.txtIppanKingaku25, True, UIUtil.TextState.AllHyphen)
            End If
            ' Kinds "2" and "4" clear and disable amounts 8, 10, 12, 17, 19, 21 and 23. Kind "3"
            ' meets neither test and leaves every box enabled; kind "1" meets only the first test.
            If .ShinkokushoKbn.Equals("2") _
                       OrElse .ShinkokushoKbn.Equals("4") Then

                ' These values were set earlier with SetValue and are wiped here for the affected
                ' kinds.
                txtIppanKingaku8.Clear()
                UIUtil.SetEnable(Me.txtIppanKingaku8, False)
                txtIppanKingaku10.Clear()
                UIUtil.SetEnable(Me.txtIppanKingaku10, False)
                txtIppanKingaku12.Clear()
                UIUtil.SetEnable(Me.txtIppanKingaku12, False)

                'シーケンスno.17 このno 17について、シーケンスno.19による上書き不可
                txtIppanKingaku17.UseOverWrite = False
                ' Overwrite is switched off for box 17 before it is cleared. Box 17 is also never
                ' registered with the controller on this path.
                txtIppanKingaku17.Clear()
                UIUtil.SetEnable(Me.txtIppanKingaku17, False)
                txtIppanKingaku19.Clear()
                UIUtil.SetEnable(Me.txtIppanKingaku19, False)
                txtIppanKingaku21.Clear()
                UIUtil.SetEnable(Me.txtIppanKingaku21, False)
                txtIppanKingaku23.Clear()
                UIUtil.SetEnable(Me.txtIppanKingaku23, False)
            Else
                ' On the enabled path, 8, 12, 19 and 23 take AllHyphen, while 10 and 21 use the
                ' default overload.
                UIUtil.SetEnable(Me.txtIppanKingaku8, True, UIUtil.TextState.AllHyphen)
                UIUtil.SetEnable(Me.txtIppanKingaku10)
                UIUtil.SetEnable(Me.txtIppanKingaku12, True, UIUtil.TextState.AllHyphen)
                'シーケンスno.17 このno 17について、シーケンスno.19による上書き可要件
                txtIppanKingaku17.UseOverWrite = True
                ' IppanKingaku17Kbn, read as a boolean, picks the display state. True gives
                ' AllZero and False gives BothZeroHyphen. After that, box 17 is registered with
                ' the controller, which is the only place in this method that loads its value.
                If .IppanKingaku17Kbn Then
                    ' State when the row's amount-17 flag is set.
                    UIUtil.SetEnable(Me.txtIppanKingaku17, True, UIUtil.TextState.AllZero)
                Else
                    ' State when the row's amount-17 flag is clear.
                    UIUtil.SetEnable(Me.txtIppanKingaku17, True, UIUtil.TextState.BothZeroHyphen)
                End If
                'シーケンスno.17 このno 17について、シーケンスno.19による上書き可同様
                shzOverWriteControler.Add(txtIppanKingaku17, .NIppanKingaku17, .NIppanKingaku17, .NIppanKingaku17Kbn)
                ' The remaining boxes from the disabled list are re-enabled here with their
                ' display states.
                UIUtil.SetEnable(Me.txtIppanKingaku19, True, UIUtil.TextState.AllHyphen)
                ' Box 21 uses the default overload, matching box 10 above.
                UIUtil.SetEnable(Me.txtIppanKingaku21)
                UIUtil.SetEnable(Me.txtIppanKingaku23, True, UIUtil.TextState.AllHyphen)
            End If

        End With

    End Sub

End Class
