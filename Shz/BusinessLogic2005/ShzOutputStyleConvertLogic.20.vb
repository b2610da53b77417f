Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Common.Data

Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.DataAccess2005

Partial Public Class ShzOutputStyleConvertLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' V2.72対応:　"課税売上割合・控除対象仕入税額等の計算表"一般用データ設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetV272Fuhyo22DataFrom8PerFhyo22()
        ' Only the first row of the source table is read. The table must hold at least one
        ' row, otherwise the indexer throws before any field is written.
        Dim RowSrc8PerFhyo22Ippan As Shz8perFhyo2_2IppanData.T_Shz8perFhyo2_2IppanRow = _
            dataResultDs.Shz8perFhyo22Ippan.T_Shz8perFhyo2_2Ippan(0)
        ' The destination row must already be in the result set. This method only fills it and
        ' never adds a row.
        Dim RowDestV272Fhyo22Ippan As ShzV272Fhyo2_2IppanData.T_ShzV272Fhyo2_2IppanRow = _
            dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0)

        'ヘッダー情報　INT
        RowDestV272Fhyo22Ippan.NJimushoID = RowSrc8PerFhyo22Ippan.NJimushoID
        RowDestV272Fhyo22Ippan.NNaibuID = RowSrc8PerFhyo22Ippan.NNaibuID

        'DATA ID
        'v2.1.0_6要望MOD start data　INT
        '１　課税売上げに係る消費税額
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku1A = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku1A
        ' An amount that has a Kbn flag is copied together with that flag. Moving the amount
        ' alone would leave the destination flag at whatever it held before.
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku1AKbn = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku1AKbn
        'v2.1.0_6要望MOD　"軽減"を"軽減売上"に修正　start data　INT
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku1B = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku1B
        ' The B and C columns follow the same pairing of amount and flag as column A.
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku1BKbn = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku1BKbn
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku1C = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku1C
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku1CKbn = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku1CKbn
        'v2.1.0_6要望MOD　end data　INT
        '６　貸倒回収に係る消費税額
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku1D = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku1D
        '７　売上対価の返還等に係る消費税額
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku2D = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku2D
        '売上計
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku3D = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku3D
        '控除対象仕入税額の計算の基礎となる消費税額
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku4D = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku4D
        '控除対象外消費税額
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku5D = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku5D
        '返還等対価に係る税額
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku6D = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku6D
        '貸倒回収額に係る消費税額
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku7D = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku7D
        '割合
        RowDestV272Fhyo22Ippan.NKazeiUriageRate = RowSrc8PerFhyo22Ippan.NKazeiUriageRate
        ' The rate and its flag are copied as stored. Nothing on this form is recalculated
        ' during the conversion, so every figure keeps the source value even where its line
        ' number changes.
        RowDestV272Fhyo22Ippan.NKazeiUriageRateKbn = RowSrc8PerFhyo22Ippan.NKazeiUriageRateKbn
        '控除対象仕入税額　調整割合を乗じた金額
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku8A = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku8A
        '調整対象固定資産
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku8AKbn = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku8AKbn
        '30年以降容器包装　v2.1.0_6要望MOD　"軽減"を"軽減売上"に修正　start data　INT
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku8B = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku8B
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku8BKbn = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku8BKbn
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku8C = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku8C
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku8CKbn = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku8CKbn
        'v2.1.0_6要望MOD　end data　INT
        '調整対象固定資産
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku8D = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku8D
        '課税仕入れに係る支払対価の返還等に係る消費税額
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku9A = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku9A
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku9AKbn = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku9AKbn
        'v2.1.0_6要望MOD　"軽減"を"軽減売上"に修正　start data　INT
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku9B = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku9B
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku9BKbn = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku9BKbn
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku9C = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku9C
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku9CKbn = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku9CKbn
        'v2.1.0_6要望MOD　end data　INT
        '課税仕入れに係る控除過大調整税額
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku9D = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku9D
        '返還等対価に係る税額(控除過大調整税額)
        RowDestV272Fhyo22Ippan.SetFhyo2_2Kingaku10CNull()
        '貸倒回収額に係る消費税額(控除過大調整税額) INT
        RowDestV272Fhyo22Ippan.SetFhyo2_2Kingaku10DNull()
        '計 
        RowDestV272Fhyo22Ippan.SetFhyo2_2Kingaku11CNull()
        'v2.7.2_9連動以外の計算への対応 start data　INT
        RowDestV272Fhyo22Ippan.Fhyo2_2Kingaku11CKbn = False
        RowDestV272Fhyo22Ippan.SetFhyo2_2Kingaku11DNull()
        'v2.7.2_9連動以外の計算への対応 end data　INT
        'v27要望M002 start data　INT
        '0826P1015積残し対応
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku12A = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku10A
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku12B = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku10B
        'v2.1.0_6要望MOD　"軽減"を"軽減売上"に修正　start data　INT
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku12C = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku10C
        'v2.1.0_6要望MOD　end data　INT
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku12D = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku10D
        'v27要望M002 end data　INT
        '納付税額又は還付税額
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku13A = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku11A
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku13B = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku11B
        'v2.1.0_6要望MOD　"軽減"を"軽減売上"に修正　start data　INT
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku13C = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku11C
        'v2.1.0_6要望MOD　end data　INT
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku13D = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku11D
        '２　売上げの返還等対価の税額
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku14A = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku12A
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku14B = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku12B
        'v2.1.0_6要望MOD　"軽減"を"軽減売上"に修正　start data　INT
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku14C = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku12C
        'v2.1.0_6要望MOD　end data　INT
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku14D = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku12D
        '３　貸倒に係る消費税の額
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku15A = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku13A
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku15B = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku13B
        'v2.1.0_6要望MOD　"軽減"を"軽減売上"に修正　start data　INT
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku15C = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku13C
        'v2.1.0_6要望MOD　end data　INT
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku15D = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku13D
        '４　売上げに係る対貸金の回収等の消費税額
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku16A = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku14A
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku16B = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku14B
        'v2.1.0_6要望MOD　"軽減"を"軽減売上"に修正　start data　INT
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku16C = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku14C
        'v2.1.0_6要望MOD　end data　INT
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku16D = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku14D
        '５　控除過大調整税額
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku17A = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku15A
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku17B = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku15B
        'v2.1.0_6要望MOD　"軽減"を"軽減売上"に修正　start data　INT
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku17C = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku15C
        'v2.1.0_6要望MOD　end data　INT
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku17D = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku15D
        '控除対象仕入れ税額(1)(9)D
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku18A = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku16A
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku18B = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku16B
        'v2.1.0_6要望MOD　"軽減"を"軽減売上"に修正　start data　INT
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku18C = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku16C
        'v2.1.0_6要望MOD　end data　INT
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku18D = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku16D
        '納付税額又は還付税額
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku19A = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku17A
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku19B = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku17B
        'v2.1.0_6要望MOD　"軽減"を"軽減売上"に修正　start data　INT
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku19C = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku17C
        'v2.1.0_6要望MOD　end data　INT
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku19D = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku17D
        '課税売上に係る消費税
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku20A = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku18A
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku20B = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku18B
        'v2.1.0_6要望MOD　"軽減"を"軽減売上"に修正　start data　INT
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku20C = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku18C
        'v2.1.0_6要望MOD　end data　INT
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku20D = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku18D
        '対価の返還等に係る消費税額
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku21A = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku19A
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku21B = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku19B
        'v2.1.0_6要望MOD　"軽減"を"軽減売上"に修正　start data　INT
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku21C = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku19C
        'v2.1.0_6要望MOD　end data　INT
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku21D = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku19D
        '地方消費税の課税売上高
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku22A = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku20A
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku22AKbn = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku20AKbn
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku22B = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku20B
        '22BF~2F
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku22BKbn = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku20BKbn
        'v2.1.0_6要望MOD　"軽減"を"軽減売上"に修正　start data　INT'v27要望M002 start data
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku22C = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku20C
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku22CKbn = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku20CKbn
        'v27要望M002 end data　INT　INT
        'v2.1.0_6要望MOD　end data　INT
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku22D = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku20D
        '地方消費税の課税標準となる消費税額
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku23A = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku21A
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku23AKbn = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku21AKbn
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku23B = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku21B
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku23BKbn = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku21BKbn
        'v2.1.0_6要望MOD　"軽減"を"軽減売上"に修正　start data　INT
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku23C = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku21C
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku23CKbn = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku21CKbn
        'v2.1.0_6要望MOD　end data　INT
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku23D = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku21D
        '控除不足還付税額
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku24A = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku22A
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku24B = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku22B
        'v2.1.0_6要望MOD　"軽減"を"軽減売上"に修正　start data　INT
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku24C = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku22C
        'v2.1.0_6要望MOD　end data　INT
        RowDestV272Fhyo22Ippan.NFhyo2_2Kingaku24D = RowSrc8PerFhyo22Ippan.NFhyo2_2Kingaku22D

    End Sub


End Class
