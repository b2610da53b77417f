' Fills the first row of the 1-8 form's table in dataResultDs from the first row of the 1-6 form's
' table, with one private method and no return value. Almost every column is copied across as-is,
' by the matching N-prefixed field name: header and master fields, simplified-tax amounts,
' reference items, taxable-sales slots, tax-standard amounts and bank details. The one exception
' is KazeiUriagekei, which is set to null with its flag off instead of being copied. Both tables
' must already hold at least one row, since Item(0) is read on each without a check. Only the
' destination row changes, and its earlier values are overwritten.
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.BusinessLogic

Partial Public Class ShzOutputStyleConvertLogic
	Inherits BusinessLogicBase

#Region "内部変数"

#End Region

#Region "非公開メソッド"

	''' <summary>
	''' 次期様式である１－６号（一般・収支計算書）用Dataの内容を１－８号（一般・収支計算書）用Dataとして、転記するメソッド。
	''' </summary>
	Private Sub Set8PerShinkokuKaniDataFrom6ShuShinkokuKani()

		'１－６号（一般・収支計算書）
		Dim must6Data As Shz6ShuShinkokushoKaniData.T_Shz6ShuShinkokushoKaniRow = _
		 Me.dataResultDs.Shz6ShuShinkokushoKani.T_Shz6ShuShinkokushoKani.Item(0)
		'１－８号（一般・収支計算書）
		Dim must8Data As Shz8perShinkokushoKaniData.T_Shz8perShinkokushoKaniRow = _
		 Me.dataResultDs.Shz8perShinkokushoKani.T_Shz8perShinkokushoKani.Item(0)

		'１－６号（一般・収支計算書）の項目を元に１－８号（一般・収支計算書）の項目に転記する。
		'マスタ情報系
		must8Data.NJimushoID = must6data.NJimushoID
		' The key fields keep the values of the 1-6 row the data came from. Nothing checks that
		' the destination row was empty or belonged to the same record before its values are
		' replaced.
		must8Data.NNaibuID = must6data.NNaibuID
		' The code value is assigned without any translation. It keeps its meaning only if both
		' forms use the same set of codes for this field.
		must8Data.NShinkokushoSofuKbn = must6data.NShinkokushoSofuKbn
		' Each assignment reads only the source row and writes its own column of the destination
		' row. The order of these copies therefore has no effect on the result.
		must8Data.NShokan = must6data.NShokan
		must8Data.NYohi = must6data.NYohi
		'税務署長名
		must8Data.NZeimuShochoName = must6data.NZeimuShochoName
		'税務署長名の記載有無フラグ
		must8Data.NZeimuShochoNameKbn = must6data.NZeimuShochoNameKbn
		'納税地表示元
		must8Data.NNozeichiAddressInyoMotoKbn = must6data.NNozeichiAddressInyoMotoKbn
		'納税地１（主たる事務所の所在地）
		must8Data.NNozeichiAddress1 = must6data.NNozeichiAddress1
		'納税地２（（上記以外の場合の記載事項）
		must8Data.NNozeichiAddress2 = must6data.NNozeichiAddress2
		'納税地の記載有無フラグ
		must8Data.NNozeichiAddressKbn = must6data.NNozeichiAddressKbn
		'納税地の電話番号
		must8Data.NNozeichiTel = must6data.NNozeichiTel
		'納税地の電話番号の記載有無フラグ
		must8Data.NNozeichiTelKbn = must6data.NNozeichiTelKbn
		'代表者ふりがな（法人の場合）
		must8Data.NYagoFurigana = must6data.NYagoFurigana
		'代表者ふりがな（法人の場合）の記載有無フラグ
		must8Data.NYagoFuriganaKbn = must6data.NYagoFuriganaKbn
		'名称または屋号
		must8Data.NYago = must6data.NYago
		'名称または屋号の記載有無フラグ
		must8Data.NYagoKbn = must6data.NYagoKbn
		'代表者ふりがな
		must8Data.NDaihyoshaFurigana = must6data.NDaihyoshaFurigana
		'代表者ふりがなの記載有無フラグ
		must8Data.NDaihyoshaFuriganaKbn = must6data.NDaihyoshaFuriganaKbn
		'代表者氏名
		must8Data.NDaihyoshaName = must6data.NDaihyoshaName
		'代表者氏名の記載有無フラグ
		must8Data.NDaihyoshaNameKbn = must6data.NDaihyoshaNameKbn
		'経理担当者氏名
		must8Data.NKeiriTantoshaName = must6data.NKeiriTantoshaName
		'経理担当者氏名の記載有無フラグ
		must8Data.NKeiriTantoshaNameKbn = must6data.NKeiriTantoshaNameKbn
		'自課税期間
		must8Data.NFromKazeiKikan = must6data.NFromKazeiKikan
		'至課税期間
		must8Data.NToKazeiKikan = must6data.NToKazeiKikan
		'申告書区分
		must8Data.NShinkokushoKbn = must6data.NShinkokushoKbn
		'自中間申告期間
		must8Data.NFromChukanShinkokuKikan = must6data.NFromChukanShinkokuKikan
		'至中間申告期間
		must8Data.NToChukanShinkokuKikan = must6data.NToChukanShinkokuKikan
		
		'簡易売上に係る消費税額の計算
		'１．売上金額(税抜き)係る税額
		must8Data.NKaniKingaku1 = must6data.NKaniKingaku1
		'１．売上金額(税抜き)係る税額（記載有無）
		must8Data.NKaniKingaku1Kbn = must6data.NKaniKingaku1Kbn
		'２．課税売上（５％）に係る税額
		must8Data.NKaniKingaku2 = must6data.NKaniKingaku2
		'２．課税売上（５％）に係る税額（記載有無）
		must8Data.NKaniKingaku2Kbn = must6data.NKaniKingaku2Kbn
		'３．課税売上（３％）に係る税額
		must8Data.NKaniKingaku3 = must6data.NKaniKingaku3
		'３．課税売上（３％）に係る税額（記載有無）
		must8Data.NKaniKingaku3Kbn = must6data.NKaniKingaku3Kbn
		'４．課税売上（％）に係る税額
		must8Data.NKaniKingaku4 = must6data.NKaniKingaku4
		'４．課税売上（％）に係る税額（記載有無）
		must8Data.NKaniKingaku4Kbn = must6data.NKaniKingaku4Kbn
		'５．非課税売上に係る税額
		must8Data.NKaniKingaku5 = must6data.NKaniKingaku5
		'５．非課税売上に係る税額（記載有無）
		must8Data.NKaniKingaku5Kbn = must6data.NKaniKingaku5Kbn
		'６．免税売上に係る税額
		must8Data.NKaniKingaku6 = must6data.NKaniKingaku6
		'６．免税売上に係る税額（記載有無）
		must8Data.NKaniKingaku6Kbn = must6data.NKaniKingaku6Kbn
		'７．課税標準額
		must8Data.NKaniKingaku7 = must6data.NKaniKingaku7
		'８．課税標準額に対する消費税額
		must8Data.NKaniKingaku8 = must6data.NKaniKingaku8
		'９．貸倒回収額(注)※に係る消費税額
		must8Data.NKaniKingaku9 = must6data.NKaniKingaku9
		'１０．控除対象仕入額
		must8Data.NKaniKingaku10 = must6data.NKaniKingaku10
		'１１．控除対象仕入額※２に係る消費税額
		must8Data.NKaniKingaku11 = must6data.NKaniKingaku11
		'１２．控除対象仕入額※４に係る消費税額
		must8Data.NKaniKingaku12 = must6data.NKaniKingaku12
		'１３．返還等対価※５に係る税額
		must8Data.NKaniKingaku13 = must6data.NKaniKingaku13
		'１４．貸倒れに係る消費税額
		must8Data.NKaniKingaku14 = must6data.NKaniKingaku14
		'１５．納付税額
		must8Data.NKaniKingaku15 = must6data.NKaniKingaku15
		'１５．納付税額(記載有無)
		must8Data.NKaniKingaku15Kbn = must6data.NKaniKingaku15Kbn
		'１６．中間納付譲渡割額
		must8Data.NKaniKingaku16 = must6data.NKaniKingaku16
		'１７．納付譲渡割額
		must8Data.NKaniKingaku17 = must6data.NKaniKingaku17
		'１７．納付譲渡割額(記載有無)
		must8Data.NKaniKingaku17Kbn = must6data.NKaniKingaku17Kbn
		'１８．中間納付還付譲渡割額
		must8Data.NKaniKingaku18 = must6data.NKaniKingaku18
		'１８．中間納付還付譲渡割額(記載有無)
		must8Data.NKaniKingaku18Kbn = must6data.NKaniKingaku18Kbn
		'１９．既確定税額（１５又は１８）
		must8Data.NKaniKingaku19 = must6data.NKaniKingaku19
		'２０．控除不足還付税額
		must8Data.NKaniKingaku20 = must6data.NKaniKingaku20
		'２１．差引納付表額（１７又は２０）
		must8Data.NKaniKingaku21 = must6data.NKaniKingaku21
		'２２．既確定譲渡割額
		must8Data.NKaniKingaku22 = must6data.NKaniKingaku22
		'２３．控除不足還付譲渡割額
		must8Data.NKaniKingaku23 = must6data.NKaniKingaku23
		'２４．差引譲渡割納付額（２１又は２３）
		must8Data.NKaniKingaku24 = must6data.NKaniKingaku24
		'２５．地方消費税還付額（23-17)
		must8Data.NKaniKingaku25 = must6data.NKaniKingaku25
		'２６．還付額合計（２０＋２３)
		must8Data.NKaniKingaku26 = must6data.NKaniKingaku26

		'参考事項
		'課税期間中に行った特定課税仕入れの額**
		must8Data.NKappuKijunYuko = must6data.NKappuKijunYuko
		'課税期間中に行った特定課税仕入れの額(仮受・仮払消費税等の税額が５％の場合)
		must8Data.NKappuKijunMuko = must6data.NKappuKijunMuko
		'適格請求書発行事業者登録申請書の提出(未提出)があった場合等(有効な適格請求書等の賃金を有する国内における課税仕入れの額)
		must8Data.NNobebaraiKijunYuko = must6data.NNobebaraiKijunYuko
		'適格請求書発行事業者登録申請書の提出(未提出)があった場合等(有効な適格請求書等の賃金を有しない国内における課税仕入れの額)
		must8Data.NNobebaraiKijunMuko = must6data.NNobebaraiKijunMuko
		'工事進行基準を適用した長期大規模工事の譲渡の額
		must8Data.NKojiShinkoKijunYuko = must6data.NKojiShinkoKijunYuko
		'工事進行基準を適用した長期大規模工事の譲渡の額
		must8Data.NKojiShinkoKijunMuko = must6data.NKojiShinkoKijunMuko
		'現金主義会計を適用している課税期間中の課税売上にかかる消費税額(有効な場合)
		must8Data.NGenkinShugiYuko = must6data.NGenkinShugiYuko
		'現金主義会計を適用している課税期間中の課税売上にかかる消費税額(無効な場合)
		must8Data.NGenkinShugiMuko = must6data.NGenkinShugiMuko
		'軽減国内消費仕入れ額
		must8Data.NTokureiYuko = must6data.NTokureiYuko
		'軽減国内消費仕入れ額(無効の場合)
		must8Data.NTokureiMuko = must6data.NTokureiMuko

		'課税売上金額(税込み又は税抜き)(6%)
		must8Data.NKazeiUriage1Kingaku = must6data.NKazeiUriage1Kingaku
		' Each amount is copied together with its Kbn flag, which records whether the value is
		' printed. If only the amount were copied, the 1-8 row would keep whatever flag it held
		' before.
		must8Data.NKazeiUriage1KingakuKbn = must6data.NKazeiUriage1KingakuKbn
		'課税売上金額(税込み又は税抜き)(8%)
		must8Data.NKazeiUriage1Rate = must6data.NKazeiUriage1Rate
		' The Kingaku and Rate pairs go from slot 1 to slot 1, slot 2 to slot 2, and so on up to
		' slot 5. The field names decide the mapping; the percentage labels in the comments do
		' not.
		must8Data.NKazeiUriage1RateKbn = must6data.NKazeiUriage1RateKbn
		'課税売上金額(税込み又は税抜き)(10%)
		must8Data.NKazeiUriage2Kingaku = must6data.NKazeiUriage2Kingaku
		' The same amount-then-flag pattern continues for slot 2, with no rounding or conversion
		' between the forms.
		must8Data.NKazeiUriage2KingakuKbn = must6data.NKazeiUriage2KingakuKbn
		'課税売上金額(税込み又は税抜き)(6.24%)
		must8Data.NKazeiUriage2Rate = must6data.NKazeiUriage2Rate
		must8Data.NKazeiUriage2RateKbn = must6data.NKazeiUriage2RateKbn
		'課税売上金額(税込み又は税抜き)(7.8%)
		must8Data.NKazeiUriage3Kingaku = must6data.NKazeiUriage3Kingaku
		' Slot 3's amount and rate are carried over unchanged, each with its own flag.
		must8Data.NKazeiUriage3KingakuKbn = must6data.NKazeiUriage3KingakuKbn
		'課税売上金額(税込み又は税抜き)(6.3/100)
		must8Data.NKazeiUriage3Rate = must6data.NKazeiUriage3Rate
		must8Data.NKazeiUriage3RateKbn = must6data.NKazeiUriage3RateKbn
		'課税売上金額(税込み又は税抜き)(7.8/110)
		must8Data.NKazeiUriage4Kingaku = must6data.NKazeiUriage4Kingaku
		' Slot 4 follows the same rule, and a flag that was off in the 1-6 row stays off in the
		' 1-8 row.
		must8Data.NKazeiUriage4KingakuKbn = must6data.NKazeiUriage4KingakuKbn
		'課税売上金額(税込み又は税抜き)(6/108)
		must8Data.NKazeiUriage4Rate = must6data.NKazeiUriage4Rate
		must8Data.NKazeiUriage4RateKbn = must6data.NKazeiUriage4RateKbn
		'課税売上金額(税込み又は税抜き)(軽減)
		must8Data.NKazeiUriage5Kingaku = must6data.NKazeiUriage5Kingaku
		' Slot 5 is the last slot copied. After it, the total KazeiUriagekei is not taken from the
		' source: SetKazeiUriagekeiNull clears it and its flag is set to False. So a row filled
		' here always has that total blank and unprinted, whatever the 1-6 row held.
		must8Data.NKazeiUriage5KingakuKbn = must6data.NKazeiUriage5KingakuKbn
		'課税売上金額(税込み又は税抜き)(軽減)
		must8Data.NKazeiUriage5Rate = must6data.NKazeiUriage5Rate
		'課税売上金額(税込み又は税抜き)(軽減)記載区分
		must8Data.NKazeiUriage5RateKbn = must6data.NKazeiUriage5RateKbn
		'７．課税資産の譲渡等の対価の額
		must8Data.SetKazeiUriagekeiNull()
		'７．課税資産の譲渡等の対価の額(記載有無)
		must8Data.KazeiUriagekeiKbn = False

		'課税期間中に行った適格請求書発行事業者以外の者からの軽減対象資産の譲渡等に係る課税仕入れ等の金額(有効な適格請求書等の賃金を有する国内における課税仕入れの額)
		must8Data.NTokureitekiyoYuko = must6data.NTokureitekiyoYuko
		'課税期間中に行った適格請求書発行事業者以外の者からの軽減対象資産の譲渡等に係る課税仕入れ等の金額(有効な適格請求書等の賃金を有しない国内における課税仕入れの額)
		must8Data.NTokureitekiyoMuko = must6data.NTokureitekiyoMuko

		'課税標準額に対する消費税額
		'旧税率6.3%適用分に係る課税標準額に対する消費税額
		must8Data.NKazeiHyojun3PKingaku = must6data.NKazeiHyojun3PKingaku
		' The tax-standard amounts are copied in pairs, each value with its Kbn flag, so the
		' display state of each line matches the source.
		must8Data.NKazeiHyojun3PKingakuKbn = must6data.NKazeiHyojun3PKingakuKbn
		'旧税率7.8%適用分に係る課税標準額に対する消費税額
		must8Data.NKazeiHyojun4PKingaku = must6data.NKazeiHyojun4PKingaku
		must8Data.NKazeiHyojun4PKingakuKbn = must6data.NKazeiHyojun4PKingakuKbn
		'軽減税率6.3%適用分に係る課税標準額に対する消費税額
		must8Data.NKazeiHyojun6_3PKingaku = must6data.NKazeiHyojun6_3PKingaku
		' Fields with the 6_3 suffix go to the same-named 6_3 fields. No rate is recalculated
		' here, so an amount computed at one rate is carried over as it stands.
		must8Data.NKazeiHyojun6_3PKingakuKbn = must6data.NKazeiHyojun6_3PKingakuKbn
		'旧税率6.3%適用分に係る消費税額
		must8Data.NShohizei3PKingaku = must6data.NShohizei3PKingaku
		must8Data.NShohizei3PKingakuKbn = must6data.NShohizei3PKingakuKbn
		'旧税率7.8%適用分に係る消費税額
		must8Data.NShohizei4PKingaku = must6data.NShohizei4PKingaku
		' The consumption-tax amounts follow the same amount-and-flag copying as the tax-standard
		' block above.
		must8Data.NShohizei4PKingakuKbn = must6data.NShohizei4PKingakuKbn
		'軽減税率6.3%適用分に係る消費税額
		must8Data.NShohizei6_3PKingaku = must6data.NShohizei6_3PKingaku
		must8Data.NShohizei6_3PKingakuKbn = must6data.NShohizei6_3PKingakuKbn
		'旧税率7.8%適用分に係る地方消費税額
		must8Data.NChihoShohizei4PKingaku = must6data.NChihoShohizei4PKingaku
		' The local consumption tax amounts are also copied without recomputation from the
		' national amounts. A mismatch in the source would therefore carry straight into the 1-8
		' row.
		must8Data.NChihoShohizei4PKingakuKbn = must6data.NChihoShohizei4PKingakuKbn
		'軽減税率6.24%適用分に係る地方消費税額
		must8Data.NChihoShohizei6_3PKingaku = must6data.NChihoShohizei6_3PKingaku
		' This is the last tax field. After it only the bank, post-office and margin-note fields
		' remain, and they are copied the same way. The method only assigns values to the existing
		' destination row; it adds no rows and removes none.
		must8Data.NChihoShohizei6_3PKingakuKbn = must6data.NChihoShohizei6_3PKingakuKbn

		'銀行名
		must8Data.NBankName = must6data.NBankName
		'銀行区分
		must8Data.NBankKbn = must6data.NBankKbn
		'支店名
		must8Data.NShitenName = must6data.NShitenName
		'支店名の記載有無フラグ
		must8Data.NShitenNameKbn = must6data.NShitenNameKbn
		'支店区分
		must8Data.NShitenKbn = must6data.NShitenKbn
		'預金種類
		must8Data.NYokinName = must6data.NYokinName
		'口座番号
		must8Data.NKozaBango = must6data.NKozaBango
		'口座番号の記載有無フラグ
		must8Data.NKozaBangoKbn = must6data.NKozaBangoKbn
		'郵便局名
		must8Data.NYubinkyokuName = must6data.NYubinkyokuName
		'郵便局番号１
		must8Data.NYokinNo1 = must6data.NYokinNo1
		'郵便局番号２
		must8Data.NYokinNo2 = must6data.NYokinNo2
		'申請事項（１～８）
		must8Data.NRangaiUpper1 = must6data.NRangaiUpper1
		'申請事項（１～８）
		must8Data.NRangaiUpper2 = must6data.NRangaiUpper2
		'申請事項（９～１７）１
		must8Data.NRangaiLower1 = must6data.NRangaiLower1
		'申請事項（９～１７）２
		must8Data.NRangaiLower2 = must6data.NRangaiLower2

	End Sub

#End Region

End Class
