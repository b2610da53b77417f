' Converts a simplified-taxation return held in dataResultDs by copying the first
' Shz6ShuShinkokushoKani row onto the first Shz10PerShinkokushoKani row. Both tables must already
' contain at least one row, because the code reads index 0 directly and does not check the row
' count. Most fields are copied straight across under the same name, grouped into header,
' taxpayer, period, amount, bank, account and range sections. A few checkbox and option fields are
' reset to fixed values instead of being copied. The target row is changed in place and nothing is
' returned.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Shz.BusinessLogic2005.ShzBusinessLogicConstants
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzOutputStyleConvertLogic
    Inherits BusinessLogicBase


    '' 申告書マスタよりデータ取得するデータセット


#Region "様式変換：【法５０条】"

#Region "帳票設定->[10％課税後]"

    ''' <summary>
    ''' [10％従来]に入力されたデータを[10％課税後]へセットする
    ''' </summary>
    ''' <remarks>[10％従来]に入力されていない項目は値のクリアのみ</remarks>
    Private Sub Set10PerShinkokushoKaniDataFrom6ShuShinkokushoKani()

        ' ヘッダー部取得
        Dim Row6Shu As Shz6ShuShinkokushoKaniData.T_Shz6ShuShinkokushoKaniRow = _
            dataResultDs.Shz6ShuShinkokushoKani.T_Shz6ShuShinkokushoKani(0)

        ' 10％課税後をセット
        Dim Row10Per As Shz10PerShinkokushoKaniData.T_Shz10PerShinkokushoKaniRow = _
            dataResultDs.Shz10PerShinkokushoKani.T_Shz10PerShinkokushoKani(0)

        ''''''ヘッダー部構造''''''
        Row10Per.NJimushoID = Row6Shu.NJimushoID
        ' The row variables refer to the DataRows held in dataResultDs. Later code that reads that
        ' dataset sees these assignments, and this method does not accept or commit the changes.
        Row10Per.NNaibuID = Row6Shu.NNaibuID
        Row10Per.NShinkokushoSofuKbn = Row6Shu.NShinkokushoSofuKbn
        Row10Per.NShokan = Row6Shu.NShokan
        Row10Per.NYohi = Row6Shu.NYohi

        ''''''納税者名又は納税地構造''''''
        Row10Per.NZeimuShochoName = Row6Shu.NZeimuShochoName
        ' Display fields come in value and Kbn pairs. Each pair is copied together so a value and
        ' its flag cannot come from different sources.
        Row10Per.NZeimuShochoNameKbn = Row6Shu.NZeimuShochoNameKbn
        Row10Per.NNozeichiAddressInyoMotoKbn = Row6Shu.NNozeichiAddressInyoMotoKbn

        ' The address lines and their Kbn are copied without being joined or trimmed, so the line
        ' split in the target matches the source.
        Row10Per.NNozeichiAddress1 = Row6Shu.NNozeichiAddress1
        Row10Per.NNozeichiAddress2 = Row6Shu.NNozeichiAddress2
        Row10Per.NNozeichiAddressKbn = Row6Shu.NNozeichiAddressKbn

        Row10Per.NNozeichiTel = Row6Shu.NNozeichiTel
        Row10Per.NNozeichiTelKbn = Row6Shu.NNozeichiTelKbn
        Row10Per.NYagoFurigana = Row6Shu.NYagoFurigana
        Row10Per.NYagoFuriganaKbn = Row6Shu.NYagoFuriganaKbn
        Row10Per.NYago = Row6Shu.NYago
        Row10Per.NYagoKbn = Row6Shu.NYagoKbn

        ''''''代表者構造''''''
        Row10Per.NDaihyoshaFurigana = Row6Shu.NDaihyoshaFurigana
        ' The representative's reading, name and their Kbn flags are copied as two value and flag
        ' pairs.
        Row10Per.NDaihyoshaFuriganaKbn = Row6Shu.NDaihyoshaFuriganaKbn
        Row10Per.NDaihyoshaName = Row6Shu.NDaihyoshaName
        Row10Per.NDaihyoshaNameKbn = Row6Shu.NDaihyoshaNameKbn

        ''''''課税期間構造''''''
        'データ移行の際に、納税者から（除く）場所を参照するようにしています。
        Row10Per.NFromKazeiKikan = Row6Shu.NFromKazeiKikan
        ' The period end is copied together with the start assigned just above, so the target
        ' never holds a range that mixes two sources.
        Row10Per.NToKazeiKikan = Row6Shu.NToKazeiKikan

        ''''''申告書区分構造''''''
        Row10Per.NShinkokushoKbn = Row6Shu.NShinkokushoKbn

        '課税期間又は事業年度（修正申告書の場合の修正申告の対象となった年月日の期間）
        '修正申告書の場合の修正申告の対象となった年月日からの中間期間(6種のみ場所変更)
        'データ移行の際に、納税者から（除く）場所を参照するようにしています。
        Row10Per.NFromChukanShinkokuKikan = Row6Shu.NFromChukanShinkokuKikan
        ' The interim period pair has matching field names in both rows, so no remapping is needed
        ' despite the layout difference noted above.
        Row10Per.NToChukanShinkokuKikan = Row6Shu.NToChukanShinkokuKikan


        ''''''金額関係構造''''''
        Row10Per.NKaniKingaku1 = Row6Shu.NKaniKingaku1
        ' Amount fields map one to one by number: NKaniKingaku3 goes to NKaniKingaku3, and so on
        ' through 26. Only some numbers have a Kbn companion, and each one that does is copied
        ' with its amount.
        Row10Per.NKaniKingaku1Kbn = Row6Shu.NKaniKingaku1Kbn

        Row10Per.NKaniKingaku2 = Row6Shu.NKaniKingaku2
        Row10Per.NKaniKingaku2Kbn = Row6Shu.NKaniKingaku2Kbn

        Row10Per.NKaniKingaku3 = Row6Shu.NKaniKingaku3
        Row10Per.NKaniKingaku3Kbn = Row6Shu.NKaniKingaku3Kbn

        Row10Per.NKaniKingaku4 = Row6Shu.NKaniKingaku4
        Row10Per.NKaniKingaku4Kbn = Row6Shu.NKaniKingaku4Kbn

        Row10Per.NKaniKingaku5 = Row6Shu.NKaniKingaku5
        Row10Per.NKaniKingaku5Kbn = Row6Shu.NKaniKingaku5Kbn

        Row10Per.NKaniKingaku6 = Row6Shu.NKaniKingaku6
        Row10Per.NKaniKingaku6Kbn = Row6Shu.NKaniKingaku6Kbn

        ' Amounts 7 through 14 have no Kbn assignment here, so only the value moves across.
        Row10Per.NKaniKingaku7 = Row6Shu.NKaniKingaku7

        Row10Per.NKaniKingaku8 = Row6Shu.NKaniKingaku8

        Row10Per.NKaniKingaku9 = Row6Shu.NKaniKingaku9

        Row10Per.NKaniKingaku10 = Row6Shu.NKaniKingaku10

        Row10Per.NKaniKingaku11 = Row6Shu.NKaniKingaku11

        Row10Per.NKaniKingaku12 = Row6Shu.NKaniKingaku12

        Row10Per.NKaniKingaku13 = Row6Shu.NKaniKingaku13

        Row10Per.NKaniKingaku14 = Row6Shu.NKaniKingaku14

        Row10Per.NKaniKingaku15 = Row6Shu.NKaniKingaku15
        Row10Per.NKaniKingaku15Kbn = Row6Shu.NKaniKingaku15Kbn

        ' Amount 16 has no Kbn companion here, while 15, 17 and 18 do.
        Row10Per.NKaniKingaku16 = Row6Shu.NKaniKingaku16

        Row10Per.NKaniKingaku17 = Row6Shu.NKaniKingaku17
        Row10Per.NKaniKingaku17Kbn = Row6Shu.NKaniKingaku17Kbn

        Row10Per.NKaniKingaku18 = Row6Shu.NKaniKingaku18
        Row10Per.NKaniKingaku18Kbn = Row6Shu.NKaniKingaku18Kbn

        Row10Per.NKaniKingaku19 = Row6Shu.NKaniKingaku19

        Row10Per.NKaniKingaku20 = Row6Shu.NKaniKingaku20

        Row10Per.NKaniKingaku21 = Row6Shu.NKaniKingaku21

        Row10Per.NKaniKingaku22 = Row6Shu.NKaniKingaku22

        Row10Per.NKaniKingaku23 = Row6Shu.NKaniKingaku23

        Row10Per.NKaniKingaku24 = Row6Shu.NKaniKingaku24

        Row10Per.NKaniKingaku25 = Row6Shu.NKaniKingaku25

        Row10Per.NKaniKingaku26 = Row6Shu.NKaniKingaku26

        ' This checkbox is not read from Row6Shu; it is reset to unchecked whatever the source
        ' holds. Unlike most fields here, its name has no N prefix.
        Row10Per.KaniKingaku26Kbn = False 'チェックボックス

        ' Each accounting-method option is copied as a Yuko and Muko pair, so both halves of an
        ' option come from the same source row.
        Row10Per.NKappuKijunYuko = Row6Shu.NKappuKijunYuko
        Row10Per.NKappuKijunMuko = Row6Shu.NKappuKijunMuko
        Row10Per.NNobebaraiKijunYuko = Row6Shu.NNobebaraiKijunYuko
        Row10Per.NNobebaraiKijunMuko = Row6Shu.NNobebaraiKijunMuko
        Row10Per.NKojiShinkoKijunYuko = Row6Shu.NKojiShinkoKijunYuko
        Row10Per.NKojiShinkoKijunMuko = Row6Shu.NKojiShinkoKijunMuko
        Row10Per.NGenkinShugiYuko = Row6Shu.NGenkinShugiYuko
        Row10Per.NGenkinShugiMuko = Row6Shu.NGenkinShugiMuko
        Row10Per.NTokureiYuko = Row6Shu.NTokureiYuko
        Row10Per.NTokureiMuko = Row6Shu.NTokureiMuko
        ' The six taxable-sales slots each copy an amount, a rate and a Kbn for both. Slots keep
        ' their index, so slot 3's rate lands in slot 3 of the target and no reordering or
        ' recalculation happens.
        Row10Per.NKazeiUriage1Kingaku = Row6Shu.NKazeiUriage1Kingaku
        Row10Per.NKazeiUriage1KingakuKbn = Row6Shu.NKazeiUriage1KingakuKbn
        Row10Per.NKazeiUriage1Rate = Row6Shu.NKazeiUriage1Rate
        Row10Per.NKazeiUriage1RateKbn = Row6Shu.NKazeiUriage1RateKbn

        Row10Per.NKazeiUriage2Kingaku = Row6Shu.NKazeiUriage2Kingaku
        Row10Per.NKazeiUriage2KingakuKbn = Row6Shu.NKazeiUriage2KingakuKbn
        Row10Per.NKazeiUriage2Rate = Row6Shu.NKazeiUriage2Rate
        Row10Per.NKazeiUriage2RateKbn = Row6Shu.NKazeiUriage2RateKbn

        Row10Per.NKazeiUriage3Kingaku = Row6Shu.NKazeiUriage3Kingaku
        Row10Per.NKazeiUriage3KingakuKbn = Row6Shu.NKazeiUriage3KingakuKbn
        Row10Per.NKazeiUriage3Rate = Row6Shu.NKazeiUriage3Rate
        Row10Per.NKazeiUriage3RateKbn = Row6Shu.NKazeiUriage3RateKbn

        Row10Per.NKazeiUriage4Kingaku = Row6Shu.NKazeiUriage4Kingaku
        Row10Per.NKazeiUriage4KingakuKbn = Row6Shu.NKazeiUriage4KingakuKbn
        Row10Per.NKazeiUriage4Rate = Row6Shu.NKazeiUriage4Rate
        Row10Per.NKazeiUriage4RateKbn = Row6Shu.NKazeiUriage4RateKbn

        Row10Per.NKazeiUriage5Kingaku = Row6Shu.NKazeiUriage5Kingaku
        Row10Per.NKazeiUriage5KingakuKbn = Row6Shu.NKazeiUriage5KingakuKbn
        Row10Per.NKazeiUriage5Rate = Row6Shu.NKazeiUriage5Rate
        Row10Per.NKazeiUriage5RateKbn = Row6Shu.NKazeiUriage5RateKbn

        Row10Per.NKazeiUriage6Kingaku = Row6Shu.NKazeiUriage6Kingaku
        Row10Per.NKazeiUriage6KingakuKbn = Row6Shu.NKazeiUriage6KingakuKbn
        Row10Per.NKazeiUriage6Rate = Row6Shu.NKazeiUriage6Rate
        Row10Per.NKazeiUriage6RateKbn = Row6Shu.NKazeiUriage6RateKbn

        ' The Tokureitekiyo pair is copied separately from the Tokurei pair above, and the two are
        ' not merged.
        Row10Per.NTokureitekiyoYuko = Row6Shu.NTokureitekiyoYuko
        Row10Per.NTokureitekiyoMuko = Row6Shu.NTokureitekiyoMuko

        'データ移行の際に、納税者から（除く）場所を参照するようにしています。
        ''''''銀行関係構造''''''

        With Row10Per
            ' With only shortens access to Row10Per; the assignments are the same as the direct
            ' ones above.
            .NBankName = Row6Shu.NBankName
            .NBankKbn = Row6Shu.NBankKbn
            .NShitenName = Row6Shu.NShitenName
            .NShitenNameKbn = Row6Shu.NShitenNameKbn
            .NShitenKbn = Row6Shu.NShitenKbn
        End With


        ''''''口座関係構造''''''
        Row10Per.NYokinName = Row6Shu.NYokinName

        With Row10Per
            ' The account number and its Kbn are copied together, alongside the postal office
            ' name.
            .NKozaBango = Row6Shu.NKozaBango
            .NKozaBangoKbn = Row6Shu.NKozaBangoKbn
            .NYubinkyokuName = Row6Shu.NYubinkyokuName
        End With

        With Row10Per
            ''''''郵便局名関係構造の振替口座番号''''''
            .NYokinNo1 = Row6Shu.NYokinNo1
            ' The two transfer-account number parts are copied separately, in source order.
            .NYokinNo2 = Row6Shu.NYokinNo2

            '' 内容確認チェックリスト項目

            ''【30条】貨物割増戻し税
            .Zeirishiho30Jo = False
            ' Both the checklist value and its Kbn are forced to False and no source field is
            ' read, so any prior state in the target row is discarded.
            .Zeirishiho30JoKbn = False

            ''【33条第2項】外貨建取引の換算方法
            .Zeirishiho33Jo2 = False
            .Zeirishiho33Jo2Kbn = False

            ''範囲User
            .NRangaiUpper1 = Row6Shu.NRangaiUpper1
            ' The upper and lower range fields are copied by index, without any check that lower
            ' is not above upper.
            .NRangaiUpper2 = Row6Shu.NRangaiUpper2
            .NRangaiLower1 = Row6Shu.NRangaiLower1
            .NRangaiLower2 = Row6Shu.NRangaiLower2

            ' 2019年度対応　申告書様式２（非表示項目）
            .ShinkokushoYoshiki2Kbn = "0"  ' デフォルト値をセットする

            ' 振替継続希望、口座振替依頼希望、国税等の納付税額通知書、申告書等の作成に関する事務所の通知希望はクリアする
            .FurikaeKeizokuKbn = False
            ' These flags are assigned last, after every copy, so no earlier assignment in the
            ' method can leave them set.
            .KozaDoiKbn = False
            .TsuchiKiboKbn = False

        End With

    End Sub

#End Region

#End Region

End Class
