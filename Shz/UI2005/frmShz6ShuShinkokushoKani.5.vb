Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.Data2005.Properties
Imports Jalnorex.Ixvorio.Framework.Data.ExtendedProperty
Imports Jalnorex.Ixvorio.Framework.Data.ReportHelper
Imports Jalnorex.Ixvorio.Shz.UI2005.My.Resources
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

Partial Public Class frmShz6ShuShinkokushoKani
    Inherits frmShz8PerTreePageBase

#Region "画面データセット"
    ''' <summary>
    ''' 画面の各コントロールにデータを作成する
    ''' </summary>
    Friend Overloads Overrides Sub ShowData()
        '内部JOINで取得できない項目用のGet処理----↓
        '表示データを作成

        '基本情報
        '共通
        Dim cmmKomonsakiInfo As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = CommonDS.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0)
        '個別
        Dim keiriTanto As ShzKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantoshaRow
        ' Only the accounting-person table gets an empty-table check. The other tables read at
        ' index 0 below have no such check.
        If CommonDS.ShzKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha.Count = 0 Then
            ' NewRow builds a row that is not added to the table. It only supplies column
            ' defaults, so later code can read the accounting-person name without a null row.
            keiriTanto = CommonDS.ShzKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha.NewM_CmmKomonsakiKeiriTantoshaRow()
        Else
            keiriTanto = CommonDS.ShzKomonsakiKeiriTantoshaData.M_CmmKomonsakiKeiriTantosha(0)
        End If
        ' This one row from the return table feeds nearly every control below. Its N-prefixed
        ' properties go to the controls, and its Kbn columns go to m_overWriteControler as the
        ' saved override flags.
        Dim Shz6ShuShinkokushoKani As Shz6ShuShinkokushoKaniData.T_Shz6ShuShinkokushoKaniRow
        Dim tShzBase As ShzBaseData.T_ShzBaseRow
        ' Rows are read at index 0 with no check, so the base, client and return tables must each
        ' hold at least one row. Only the accounting-person table has a fallback.
        tShzBase = CommonDS.ShzBaseData.T_ShzBase(0)

        'データの表示
        Shz6ShuShinkokushoKani = CommonDS.Shz6ShuShinkokushoKani.T_Shz6ShuShinkokushoKani(0)
        ' 局入力
        txtRangaiUpper1.Text = Shz6ShuShinkokushoKani.RangaiUpper1
        ' The upper margin lines are written straight to Text and are not registered with
        ' m_overWriteControler, so they have no master-data source to fall back on.
        txtRangaiUpper2.Text = Shz6ShuShinkokushoKani.RangaiUpper2
        ' 税務署長氏名

        m_overWriteControler.Add(txtZeimuShochoName, Shz6ShuShinkokushoKani.NZeimuShochoName, cmmKomonsakiInfo.NTeishutsusakiZeimushoName, Shz6ShuShinkokushoKani.NZeimuShochoNameKbn)

        ' When m_HojinKojinKbn is True, NozeichiAddressInyoMotoKbn picks the address source. If it
        ' is neither "0" nor "1", neither option is checked and the address and phone fields are
        ' not registered with m_overWriteControler.
        If m_HojinKojinKbn Then

            '納税地(個人と法人で取得元が異なる)
            '0:請求書情報
            '1:基本情報
            If Shz6ShuShinkokushoKani.NozeichiAddressInyoMotoKbn.Equals("0") Then
                ' The checked option shows which address source was used when the form was loaded.
                ' Only the "0" and "1" values check an option.
                Me.optNozeichiAddressInyoMotoKbn0.Checked = True
                ' Each Add takes the control, the saved return value, the master-data value and
                ' the saved override flag. "0" takes the representative's address and phone.
                m_overWriteControler.Add(txtNozeichiAddress1, Shz6ShuShinkokushoKani.NNozeichiAddress1, cmmKomonsakiInfo.NDaihyoshaAddress1, Shz6ShuShinkokushoKani.NNozeichiAddressKbn)
                ' Both address lines pass the same flag, NNozeichiAddressKbn. The phone passes its
                ' own NNozeichiTelKbn, so its override state is kept apart from the address lines.
                m_overWriteControler.Add(txtNozeichiAddress2, Shz6ShuShinkokushoKani.NNozeichiAddress2, cmmKomonsakiInfo.NDaihyoshaAddress2, Shz6ShuShinkokushoKani.NNozeichiAddressKbn)
                ' The master-data phone number goes through UIUtil.SetTelText before it becomes
                ' the source value. The saved NNozeichiTel is passed as stored.
                m_overWriteControler.Add(txtNozeichiTel, Shz6ShuShinkokushoKani.NNozeichiTel, UIUtil.SetTelText(cmmKomonsakiInfo.NDaihyoshaTel), Shz6ShuShinkokushoKani.NNozeichiTelKbn)

            ElseIf Shz6ShuShinkokushoKani.NozeichiAddressInyoMotoKbn.Equals("1") Then
                Me.optNozeichiAddressInyoMotoKbn1.Checked = True
                ' "1" takes the client's own address and Tel1 from master data.
                m_overWriteControler.Add(txtNozeichiAddress1, Shz6ShuShinkokushoKani.NNozeichiAddress1, cmmKomonsakiInfo.NAddress1, Shz6ShuShinkokushoKani.NNozeichiAddressKbn)
                ' This uses the same flag layout as the "0" branch. Only the master-data source
                ' values differ.
                m_overWriteControler.Add(txtNozeichiAddress2, Shz6ShuShinkokushoKani.NNozeichiAddress2, cmmKomonsakiInfo.NAddress2, Shz6ShuShinkokushoKani.NNozeichiAddressKbn)
                m_overWriteControler.Add(txtNozeichiTel, Shz6ShuShinkokushoKani.NNozeichiTel, UIUtil.SetTelText(cmmKomonsakiInfo.Tel1), Shz6ShuShinkokushoKani.NNozeichiTelKbn)

            End If

            '屋号(フリガナ)
            m_overWriteControler.Add(txtYagoFurigana, Shz6ShuShinkokushoKani.NYagoFurigana, cmmKomonsakiInfo.NYagoFurigana, Shz6ShuShinkokushoKani.NYagoFuriganaKbn)
            '屋号
            m_overWriteControler.Add(txtYago, Shz6ShuShinkokushoKani.NYago, cmmKomonsakiInfo.NYago, Shz6ShuShinkokushoKani.NYagoKbn)

        Else
            '個人
            '納税地(個人と法人で取得元が異なる)
            '基本情報
            m_overWriteControler.Add(txtNozeichiAddress1, Shz6ShuShinkokushoKani.NNozeichiAddress1, cmmKomonsakiInfo.NAddress1, Shz6ShuShinkokushoKani.NNozeichiAddressKbn)
            ' In this branch there is no choice of source. The address always comes from the
            ' client's own address, and the trade-name fields below take the client name and its
            ' furigana as their master-data values.
            m_overWriteControler.Add(txtNozeichiAddress2, Shz6ShuShinkokushoKani.NNozeichiAddress2, cmmKomonsakiInfo.NAddress2, Shz6ShuShinkokushoKani.NNozeichiAddressKbn)
            m_overWriteControler.Add(txtNozeichiTel, Shz6ShuShinkokushoKani.NNozeichiTel, UIUtil.SetTelText(cmmKomonsakiInfo.NTel1), Shz6ShuShinkokushoKani.NNozeichiTelKbn)

            '屋号(フリガナ)
            m_overWriteControler.Add(txtYagoFurigana, Shz6ShuShinkokushoKani.NYagoFurigana, cmmKomonsakiInfo.NKomonsakiNameFurigana, Shz6ShuShinkokushoKani.NYagoFuriganaKbn)

            '屋号
            m_overWriteControler.Add(txtYago, Shz6ShuShinkokushoKani.NYago, cmmKomonsakiInfo.NKomonsakiName, Shz6ShuShinkokushoKani.NYagoKbn)

        End If

        ' フリガナ
        m_overWriteControler.Add(txtDaihyoshaNameFrigana, Shz6ShuShinkokushoKani.NDaihyoshaFurigana, cmmKomonsakiInfo.NDaihyoshaNameFurigana, Shz6ShuShinkokushoKani.NDaihyoshaFuriganaKbn)
        ' 代表者氏名
        m_overWriteControler.Add(txtDaihyoshaName, Shz6ShuShinkokushoKani.NDaihyoshaName, cmmKomonsakiInfo.NDaihyoshaName, Shz6ShuShinkokushoKani.NDaihyoshaNameKbn)
        ' If the accounting-person table was empty, the master-data source here is the empty
        ' default from the row built above.
        m_overWriteControler.Add(txtKeiriTantoshaName, Shz6ShuShinkokushoKani.NKeiriTantoshaName, keiriTanto.NKeiriTantoshaName, Shz6ShuShinkokushoKani.NKeiriTantoshaNameKbn)

        ' Both options come from one Boolean, so exactly one of them is always checked.
        Me.optShinkokushoSofuKbn0.Checked = Not Shz6ShuShinkokushoKani.ShinkokushoSofuKbn
        Me.optShinkokushoSofuKbn1.Checked = Shz6ShuShinkokushoKani.ShinkokushoSofuKbn

        ' 所管
        txtShokan.DBValue = Shz6ShuShinkokushoKani.NShokan

        ' 予備
        txtYohi.DBValue = Shz6ShuShinkokushoKani.Yohi.Trim

        '整理番号
        txtSeiriCode.DBValue = cmmKomonsakiInfo.NSeiriCode

        ' 自　の年月日
        If Not Shz6ShuShinkokushoKani.IsFromKazeiKikanNull _
            AndAlso txtFromKazeiKikan.Year = Nothing _
            AndAlso txtFromKazeiKikan.Month = Nothing _
            AndAlso txtFromKazeiKikan.Day = Nothing Then

            ' A saved date is loaded only when the control's year, month and day are all still
            ' empty, so a date already in the control is never replaced. The same rule applies to
            ' the three date fields below.
            txtFromKazeiKikan.DBValue = Shz6ShuShinkokushoKani.NFromKazeiKikan
        End If

        ' 至　の年月日
        If Not Shz6ShuShinkokushoKani.IsToKazeiKikanNull _
            AndAlso txtToKazeiKikan.Year = Nothing _
            AndAlso txtToKazeiKikan.Month = Nothing _
            AndAlso txtToKazeiKikan.Day = Nothing Then

            txtToKazeiKikan.DBValue = Shz6ShuShinkokushoKani.NToKazeiKikan
        End If

        ' 申告書
        ShzUICommon.SelectComboBoxItem(cboShinkokusho, Shz6ShuShinkokushoKani.NShinkokushoKbn)

        ' (自)
        If Not Shz6ShuShinkokushoKani.IsFromChukanShinkokuKikanNull _
            AndAlso txtFromChukanShinkokuKikan.Year = Nothing _
            AndAlso txtFromChukanShinkokuKikan.Month = Nothing _
            AndAlso txtFromChukanShinkokuKikan.Day = Nothing Then

            txtFromChukanShinkokuKikan.DBValue = Shz6ShuShinkokushoKani.NFromChukanShinkokuKikan
        End If

        ' (至)
        If Not Shz6ShuShinkokushoKani.IsToChukanShinkokuKikanNull _
            AndAlso txtToChukanShinkokuKikan.Year = Nothing _
            AndAlso txtToChukanShinkokuKikan.Month = Nothing _
            AndAlso txtToChukanShinkokuKikan.Day = Nothing Then

            txtToChukanShinkokuKikan.DBValue = Shz6ShuShinkokushoKani.NToChukanShinkokuKikan
        End If

        ' 1.売上（収入）金額（雑収入を除く）
        If m_isUseOverWriteKomoku1 Then
            ' When m_isUseOverWriteKomoku1 is True, item 1 is registered with the saved value as
            ' both the return and the source value, plus its own Kbn flag. Otherwise SetValue only
            ' shows the saved value, and the item is not tracked by m_overWriteControler.
            m_overWriteControler.Add(txtKaniKingaku1, Shz6ShuShinkokushoKani.NKaniKingaku1, Shz6ShuShinkokushoKani.NKaniKingaku1, Shz6ShuShinkokushoKani.NKaniKingaku1Kbn)
        Else
            ' This is the display-only path for item 1, taken when m_isUseOverWriteKomoku1 is
            ' False.
            ShzUICommon.SetValue(txtKaniKingaku1, Shz6ShuShinkokushoKani.NKaniKingaku1)
        End If

        ' 2.家事消費等（課税）
        m_overWriteControler.Add(txtKaniKingaku2, Shz6ShuShinkokushoKani.NKaniKingaku2, Shz6ShuShinkokushoKani.NKaniKingaku2, Shz6ShuShinkokushoKani.NKaniKingaku2Kbn)

        ' 3.雑収入
        ' 4.計
        m_overWriteControler.Add(txtKaniKingaku3, Shz6ShuShinkokushoKani.NKaniKingaku3, Shz6ShuShinkokushoKani.NKaniKingaku3, Shz6ShuShinkokushoKani.NKaniKingaku3Kbn)
        ' Items 2 to 5 are always overridable. Each has no master-data counterpart, so the saved
        ' value is passed twice along with its own Kbn flag.
        m_overWriteControler.Add(txtKaniKingaku4, Shz6ShuShinkokushoKani.NKaniKingaku4, Shz6ShuShinkokushoKani.NKaniKingaku4, Shz6ShuShinkokushoKani.NKaniKingaku4Kbn)

        ' 5.課税売上額（税抜き)
        m_overWriteControler.Add(txtKaniKingaku5, Shz6ShuShinkokushoKani.NKaniKingaku5, Shz6ShuShinkokushoKani.NKaniKingaku5, Shz6ShuShinkokushoKani.NKaniKingaku5Kbn)

        ' 6.課税仕入れ額
        If tShzBase.FuhyoYoshikiKbn = "0" Then
            ' The FuhyoYoshikiKbn value in the base row decides how item 6 is shown. With "0" it
            ' is display-only; any other value, including "1", registers it as overridable with
            ' NKaniKingaku6Kbn.
            ShzUICommon.SetValue(txtKaniKingaku6, Shz6ShuShinkokushoKani.NKaniKingaku6)
        Else
            m_overWriteControler.Add(txtKaniKingaku6, Shz6ShuShinkokushoKani.NKaniKingaku6, Shz6ShuShinkokushoKani.NKaniKingaku6, Shz6ShuShinkokushoKani.NKaniKingaku6Kbn)
        End If


        '  7.課税貨物に係る消費税額 
        '  8.消費税の還付申告に係る課税標準額に対する消費税額 
        '  9.控除過大調整税額 
        ' 10.控除対象仕入税額計 
        ' 11.返還等対価に係る税額 
        ' 12.貸倒れに係る税額 
        ' 13.控除税額小計 
        ' 14.控除不足選任額 
        ShzUICommon.SetValue(txtKaniKingaku7, Shz6ShuShinkokushoKani.NKaniKingaku7)
        ' Items 7 to 14 are display-only. Some of these values are wiped later in this method: 13
        ' and 14 when ShinkokushoKbn is "1" or "2", and 8, 10 and 12 when it is "2" or "4". The
        ' Clear calls come after these SetValue calls, so the clearing wins.
        ShzUICommon.SetValue(txtKaniKingaku8, Shz6ShuShinkokushoKani.NKaniKingaku8)
        ShzUICommon.SetValue(txtKaniKingaku9, Shz6ShuShinkokushoKani.NKaniKingaku9)
        ShzUICommon.SetValue(txtKaniKingaku10, Shz6ShuShinkokushoKani.NKaniKingaku10)
        ShzUICommon.SetValue(txtKaniKingaku11, Shz6ShuShinkokushoKani.NKaniKingaku11)
        ShzUICommon.SetValue(txtKaniKingaku12, Shz6ShuShinkokushoKani.NKaniKingaku12)
        ShzUICommon.SetValue(txtKaniKingaku13, Shz6ShuShinkokushoKani.NKaniKingaku13)
        ShzUICommon.SetValue(txtKaniKingaku14, Shz6ShuShinkokushoKani.NKaniKingaku14)

        ' 15. 中間納付税額
        If m_isUseOverWriteKomoku15 Then
            ' Item 15 follows the same switch pattern as item 1, governed by its own
            ' m_isUseOverWriteKomoku15 field.
            m_overWriteControler.Add(txtKaniKingaku15, Shz6ShuShinkokushoKani.NKaniKingaku15, Shz6ShuShinkokushoKani.NKaniKingaku15, Shz6ShuShinkokushoKani.NKaniKingaku15Kbn)
        Else
            ' This is the display-only path for item 15, taken when m_isUseOverWriteKomoku15 is
            ' False.
            ShzUICommon.SetValue(txtKaniKingaku15, Shz6ShuShinkokushoKani.NKaniKingaku15)
        End If

        ' 16.納付税額
        ShzUICommon.SetValue(txtKaniKingaku16, Shz6ShuShinkokushoKani.NKaniKingaku16)

        '  17：原則計算を選択した場合の控除不足還付税額
        ' 18：上記のうち差引税額の計算において控除しきれなかった
        '     金額
        ' 19：還付額
        ' 20：中間納付還付
        ' 21：既確定税額
        ' 22：既確定税額にかかる延滞税・加算税
        ' 23：確定税額
        ' 24：差引確定税額にかかる延滞税・加算税

        m_overWriteControler.Add(txtKaniKingaku18, Shz6ShuShinkokushoKani.NKaniKingaku18, Shz6ShuShinkokushoKani.NKaniKingaku18, Shz6ShuShinkokushoKani.NKaniKingaku18Kbn)

        ' Items 19 to 26 are display-only. Of these, 24 and 25 are cleared later when
        ' ShinkokushoKbn is "1" or "2", and 19, 21 and 23 when it is "2" or "4". Item 18 above is
        ' overridable, and item 17 is handled at the end of the method because its handling
        ' depends on ShinkokushoKbn.
        ShzUICommon.SetValue(txtKaniKingaku19, Shz6ShuShinkokushoKani.NKaniKingaku19)
        ShzUICommon.SetValue(txtKaniKingaku20, Shz6ShuShinkokushoKani.NKaniKingaku20)
        ShzUICommon.SetValue(txtKaniKingaku21, Shz6ShuShinkokushoKani.NKaniKingaku21)
        ShzUICommon.SetValue(txtKaniKingaku22, Shz6ShuShinkokushoKani.NKaniKingaku22)
        ShzUICommon.SetValue(txtKaniKingaku23, Shz6ShuShinkokushoKani.NKaniKingaku23)
        ShzUICommon.SetValue(txtKaniKingaku24, Shz6ShuShinkokushoKani.NKaniKingaku24)
        ShzUICommon.SetValue(txtKaniKingaku25, Shz6ShuShinkokushoKani.NKaniKingaku25)
        ShzUICommon.SetValue(txtKaniKingaku26, Shz6ShuShinkokushoKani.NKaniKingaku26)

        ' Each Yuko/Muko pair is set from two separate columns, so both boxes or neither may end
        ' up checked. This method does not enforce that they exclude each other.
        Me.chkKappuKijunYuko.Checked = Shz6ShuShinkokushoKani.KappuKijunYuko
        Me.chkKappuKijunMuko.Checked = Shz6ShuShinkokushoKani.KappuKijunMuko

        Me.chkNobebaraiKijunYuko.Checked = Shz6ShuShinkokushoKani.NobebaraiKijunYuko
        Me.chkNobebaraiKijunMuko.Checked = Shz6ShuShinkokushoKani.NobebaraiKijunMuko

        Me.chkKojiShinkoKijunYuko.Checked = Shz6ShuShinkokushoKani.KojiShinkoKijunYuko
        Me.chkKojiShinkoKijunMuko.Checked = Shz6ShuShinkokushoKani.KojiShinkoKijunMuko

        Me.chkGenkinShugiYuko.Checked = Shz6ShuShinkokushoKani.GenkinShugiYuko
        Me.chkGenkinShugiMuko.Checked = Shz6ShuShinkokushoKani.GenkinShugiMuko

        Me.chkTokureiYuko.Checked = Shz6ShuShinkokushoKani.TokureiYuko
        Me.chkTokureiMuko.Checked = Shz6ShuShinkokushoKani.TokureiMuko

        '「事業区分あり表示設定」のとき
        '課税売上高
        If cmmKomonsakiInfo.JigyobunruiKbn Then
            ' With the business-category display setting on, the six sales amounts are overridable
            ' with their own flags. Otherwise they are display-only.
            m_overWriteControler.Add(txtKazeiUriage1Kingaku, Shz6ShuShinkokushoKani.NKazeiUriage1Kingaku, Shz6ShuShinkokushoKani.NKazeiUriage1Kingaku, Shz6ShuShinkokushoKani.NKazeiUriage1KingakuKbn)
            m_overWriteControler.Add(txtKazeiUriage2Kingaku, Shz6ShuShinkokushoKani.NKazeiUriage2Kingaku, Shz6ShuShinkokushoKani.NKazeiUriage2Kingaku, Shz6ShuShinkokushoKani.NKazeiUriage2KingakuKbn)
            m_overWriteControler.Add(txtKazeiUriage3Kingaku, Shz6ShuShinkokushoKani.NKazeiUriage3Kingaku, Shz6ShuShinkokushoKani.NKazeiUriage3Kingaku, Shz6ShuShinkokushoKani.NKazeiUriage3KingakuKbn)
            m_overWriteControler.Add(txtKazeiUriage4Kingaku, Shz6ShuShinkokushoKani.NKazeiUriage4Kingaku, Shz6ShuShinkokushoKani.NKazeiUriage4Kingaku, Shz6ShuShinkokushoKani.NKazeiUriage4KingakuKbn)
            m_overWriteControler.Add(txtKazeiUriage5Kingaku, Shz6ShuShinkokushoKani.NKazeiUriage5Kingaku, Shz6ShuShinkokushoKani.NKazeiUriage5Kingaku, Shz6ShuShinkokushoKani.NKazeiUriage5KingakuKbn)
            m_overWriteControler.Add(txtKazeiUriage6Kingaku, Shz6ShuShinkokushoKani.NKazeiUriage6Kingaku, Shz6ShuShinkokushoKani.NKazeiUriage6Kingaku, Shz6ShuShinkokushoKani.NKazeiUriage6KingakuKbn)
        Else
            ' Without the business-category setting, the six sales amounts are only shown and get
            ' no entry in m_overWriteControler.
            ShzUICommon.SetValue(txtKazeiUriage1Kingaku, Shz6ShuShinkokushoKani.NKazeiUriage1Kingaku)
            ShzUICommon.SetValue(txtKazeiUriage2Kingaku, Shz6ShuShinkokushoKani.NKazeiUriage2Kingaku)
            ShzUICommon.SetValue(txtKazeiUriage3Kingaku, Shz6ShuShinkokushoKani.NKazeiUriage3Kingaku)
            ShzUICommon.SetValue(txtKazeiUriage4Kingaku, Shz6ShuShinkokushoKani.NKazeiUriage4Kingaku)
            ShzUICommon.SetValue(txtKazeiUriage5Kingaku, Shz6ShuShinkokushoKani.NKazeiUriage5Kingaku)
            ShzUICommon.SetValue(txtKazeiUriage6Kingaku, Shz6ShuShinkokushoKani.NKazeiUriage6Kingaku)
        End If

        ' 税率
        m_overWriteControler.Add(txtKazeiUriage1Rate, ReplaceLessThanZeroRate(Shz6ShuShinkokushoKani.KazeiUriage1Rate), ReplaceLessThanZeroRate(Shz6ShuShinkokushoKani.KazeiUriage1Rate), Shz6ShuShinkokushoKani.NKazeiUriage1RateKbn)
        ' The rate goes through ReplaceLessThanZeroRate, and the same result is passed as both the
        ' return value and the source value.
        m_overWriteControler.Add(txtKazeiUriage2Rate, ReplaceLessThanZeroRate(Shz6ShuShinkokushoKani.KazeiUriage2Rate), ReplaceLessThanZeroRate(Shz6ShuShinkokushoKani.KazeiUriage2Rate), Shz6ShuShinkokushoKani.NKazeiUriage2RateKbn)
        ' Each of the six rates has its own Kbn flag, whichever branch was taken for the sales
        ' amounts above.
        m_overWriteControler.Add(txtKazeiUriage3Rate, ReplaceLessThanZeroRate(Shz6ShuShinkokushoKani.KazeiUriage3Rate), ReplaceLessThanZeroRate(Shz6ShuShinkokushoKani.KazeiUriage3Rate), Shz6ShuShinkokushoKani.NKazeiUriage3RateKbn)
        m_overWriteControler.Add(txtKazeiUriage4Rate, ReplaceLessThanZeroRate(Shz6ShuShinkokushoKani.KazeiUriage4Rate), ReplaceLessThanZeroRate(Shz6ShuShinkokushoKani.KazeiUriage4Rate), Shz6ShuShinkokushoKani.NKazeiUriage4RateKbn)
        m_overWriteControler.Add(txtKazeiUriage5Rate, ReplaceLessThanZeroRate(Shz6ShuShinkokushoKani.KazeiUriage5Rate), ReplaceLessThanZeroRate(Shz6ShuShinkokushoKani.KazeiUriage5Rate), Shz6ShuShinkokushoKani.NKazeiUriage5RateKbn)
        m_overWriteControler.Add(txtKazeiUriage6Rate, ReplaceLessThanZeroRate(Shz6ShuShinkokushoKani.KazeiUriage6Rate), ReplaceLessThanZeroRate(Shz6ShuShinkokushoKani.KazeiUriage6Rate), Shz6ShuShinkokushoKani.NKazeiUriage6RateKbn)

        'チェック
        Me.chkTokureitekiyoYuko.Checked = Shz6ShuShinkokushoKani.TokureitekiyoYuko
        ' This pair is also set from two independent columns, like the pairs above it.
        Me.chkTokureitekiyoMuko.Checked = Shz6ShuShinkokushoKani.TokureitekiyoMuko

        ' The tax-base and tax-amount fields below follow one pattern. Each passes the saved value
        ' as both return and source value, with its own Kbn flag.
        m_overWriteControler.Add(txtKazeiHyojun3PKingaku, Shz6ShuShinkokushoKani.NKazeiHyojun3PKingaku, Shz6ShuShinkokushoKani.NKazeiHyojun3PKingaku, Shz6ShuShinkokushoKani.NKazeiHyojun3PKingakuKbn)

        m_overWriteControler.Add(txtShohizei3PKingaku, Shz6ShuShinkokushoKani.NShohizei3PKingaku, Shz6ShuShinkokushoKani.NShohizei3PKingaku, Shz6ShuShinkokushoKani.NShohizei3PKingakuKbn)

        m_overWriteControler.Add(txtKazeiHyojun4PKingaku, Shz6ShuShinkokushoKani.NKazeiHyojun4PKingaku, Shz6ShuShinkokushoKani.NKazeiHyojun4PKingaku, Shz6ShuShinkokushoKani.NKazeiHyojun4PKingakuKbn)

        m_overWriteControler.Add(txtShohizei4PKingaku, Shz6ShuShinkokushoKani.NShohizei4PKingaku, Shz6ShuShinkokushoKani.NShohizei4PKingaku, Shz6ShuShinkokushoKani.NShohizei4PKingakuKbn)

        m_overWriteControler.Add(txtKazeiHyojun63PKingaku, Shz6ShuShinkokushoKani.NKazeiHyojun6_3PKingaku, Shz6ShuShinkokushoKani.NKazeiHyojun6_3PKingaku, Shz6ShuShinkokushoKani.NKazeiHyojun6_3PKingakuKbn)

        m_overWriteControler.Add(txtShohizei63PKingaku, Shz6ShuShinkokushoKani.NShohizei6_3PKingaku, Shz6ShuShinkokushoKani.NShohizei6_3PKingaku, Shz6ShuShinkokushoKani.NShohizei6_3PKingakuKbn)

        ' The local-tax amounts use the same pattern as the tax-base and tax-amount fields above.
        m_overWriteControler.Add(txtChihoShohizei4PKingaku, Shz6ShuShinkokushoKani.NChihoShohizei4PKingaku, Shz6ShuShinkokushoKani.NChihoShohizei4PKingaku, Shz6ShuShinkokushoKani.NChihoShohizei4PKingakuKbn)

        m_overWriteControler.Add(txtChihoShohizei63PKingaku, Shz6ShuShinkokushoKani.NChihoShohizei6_3PKingaku, Shz6ShuShinkokushoKani.NChihoShohizei6_3PKingaku, Shz6ShuShinkokushoKani.NChihoShohizei6_3PKingakuKbn)

        ' The bank and deposit names are written to Text, while the bank and branch kinds are
        ' chosen as list items by code.
        cboBankName.Text = Shz6ShuShinkokushoKani.BankName
        ' The kind lists are chosen by the stored code through SelectComboBoxItem rather than by
        ' setting Text.
        ShzUICommon.SelectComboBoxItem(cboBankKbn, Shz6ShuShinkokushoKani.NBankKbn)

        txtShitenName.Text = Shz6ShuShinkokushoKani.ShitenName

        ShzUICommon.SelectComboBoxItem(cboShitenKbn, Shz6ShuShinkokushoKani.NShitenKbn)

        cboYokinName.Text = Shz6ShuShinkokushoKani.YokinName

        ' The account and deposit numbers are copied as stored into Text, with no formatting.
        Me.txtKozaBango.Text = Shz6ShuShinkokushoKani.KozaBango

        Me.txtYokinNo1.Text = Shz6ShuShinkokushoKani.YokinNo1
        Me.txtYokinNo2.Text = Shz6ShuShinkokushoKani.YokinNo2

        ' 郵便局名
        txtYubinkyokuName.Text = Shz6ShuShinkokushoKani.YubinkyokuName

        ' 欄外
        txtRangaiLower1.Text = Shz6ShuShinkokushoKani.RangaiLower1
        ' The lower margin lines, like the upper ones, bypass m_overWriteControler.
        txtRangaiLower2.Text = Shz6ShuShinkokushoKani.RangaiLower2

        'FM14.ボタン、入力項目の使用可/使用不可(欄外を除く)
        '使用可/不可の初期値を設定
        Dim blnEnabled As Boolean = True
        ' This check reads ShinkokushoKbn, while the combo box above was selected with
        ' NShinkokushoKbn. With "1" or "2", the four fields 13, 14, 24 and 25 are cleared and
        ' disabled.
        If Shz6ShuShinkokushoKani.ShinkokushoKbn = "1" _
            OrElse Shz6ShuShinkokushoKani.ShinkokushoKbn = "2" Then
            ' 国内取引金額
            ' 課税資産の譲渡等の対価の額
            ' 課税資産の輸出金額で売上（収入）金額を除く

            blnEnabled = False
            ' Clear runs after the SetValue calls above, so any value loaded for these fields is
            ' dropped before they are disabled.
            Me.txtKaniKingaku13.Clear()
            Me.txtKaniKingaku14.Clear()

            Me.txtKaniKingaku24.Clear()
            Me.txtKaniKingaku25.Clear()

        Else
            blnEnabled = True
        End If

        ' 国内取引金額
        ' 課税資産の譲渡等の対価の額
        ' 課税資産の輸出金額で売上（収入）金額を除く
        UIUtil.SetEnable(txtKaniKingaku13, blnEnabled, UIUtil.TextState.Control)
        ' Each field is set to the same blnEnabled value but keeps its own TextState: Control for
        ' 13 and 24, Number for 14 and 25.
        UIUtil.SetEnable(txtKaniKingaku14, blnEnabled, UIUtil.TextState.Number)
        UIUtil.SetEnable(txtKaniKingaku24, blnEnabled, UIUtil.TextState.Control)
        UIUtil.SetEnable(txtKaniKingaku25, blnEnabled, UIUtil.TextState.Number)

        '使用可/不可の初期値を設定
        blnEnabled = True

        ' A second, separate ShinkokushoKbn check follows. It reuses blnEnabled for a different
        ' field group, so the first group's result is no longer held after this point.
        Dim textStateval As UIUtil.TextState = UIUtil.TextState.None
        ' "2" or "4" disables fields 8, 10, 12, 17, 19, 21 and 23. Combined with the check above,
        ' "2" disables all eleven fields, "1" only the first four, "4" only the last seven, and
        ' any other value leaves all of them enabled.
        If Shz6ShuShinkokushoKani.ShinkokushoKbn = "2" OrElse Shz6ShuShinkokushoKani.ShinkokushoKbn = "4" Then
            blnEnabled = False
            textStateval = UIUtil.TextState.None
        Else

            blnEnabled = True


            ' KaniKingaku17Kbn is read as a Boolean. When True, item 17 is enabled in the
            ' OverWrite text state; otherwise it gets None.
            If Shz6ShuShinkokushoKani.KaniKingaku17Kbn Then
                textStateval = UIUtil.TextState.OverWrite
            Else
                textStateval = UIUtil.TextState.None
            End If
        End If

        ' When disabled, the seven fields are cleared first and then disabled. Item 17 also loses
        ' UseOverWrite, and it is never added to m_overWriteControler in this branch.
        If Not blnEnabled Then
            Me.txtKaniKingaku8.Clear()
            Me.txtKaniKingaku10.Clear()
            Me.txtKaniKingaku12.Clear()
            Me.txtKaniKingaku17.Clear()
            Me.txtKaniKingaku19.Clear()
            Me.txtKaniKingaku21.Clear()
            Me.txtKaniKingaku23.Clear()

            '申告区分（様式）が「確定申告書、修正申告書」の場合は使用不可（上書きデータがないのでイペンション）
            Me.txtKaniKingaku17.UseOverWrite = False

            ' textStateval is None here, because the "2"/"4" branch above always sets it so.
            UIUtil.SetEnable(txtKaniKingaku17, blnEnabled, textStateval)
        Else

            '申告区分（様式）が「確定申告書、修正申告書」以外は使用可（上書きデータあり）
            Me.txtKaniKingaku17.UseOverWrite = True

            ' In this branch UseOverWrite is set before SetEnable, and SetEnable runs before Add.
            ' Item 17 is the only field whose registration with m_overWriteControler depends on
            ' ShinkokushoKbn.
            UIUtil.SetEnable(txtKaniKingaku17, blnEnabled, textStateval)
            m_overWriteControler.Add(txtKaniKingaku17, Shz6ShuShinkokushoKani.NKaniKingaku17, Shz6ShuShinkokushoKani.NKaniKingaku17, Shz6ShuShinkokushoKani.NKaniKingaku17Kbn)
        End If

        ' blnEnabled here holds the result of the "2"/"4" check. Item 17 was already handled in
        ' the branches above, so only the six remaining fields are set here, each with its own
        ' fixed TextState.
        UIUtil.SetEnable(Me.txtKaniKingaku8, blnEnabled, UIUtil.TextState.Number)
        UIUtil.SetEnable(Me.txtKaniKingaku10, blnEnabled, UIUtil.TextState.Control)
        UIUtil.SetEnable(Me.txtKaniKingaku12, blnEnabled, UIUtil.TextState.Number)
        UIUtil.SetEnable(Me.txtKaniKingaku19, blnEnabled, UIUtil.TextState.Number)
        ' Fields 10 and 21 use the Control state, while 8, 12, 19 and 23 use Number. This mirrors
        ' the alternating states used for the first field group.
        UIUtil.SetEnable(Me.txtKaniKingaku21, blnEnabled, UIUtil.TextState.Control)
        UIUtil.SetEnable(Me.txtKaniKingaku23, blnEnabled, UIUtil.TextState.Number)

    End Sub
#End Region

End Class
