Option Explicit On

Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.Data2005.Shz6ShuFhyo5_2KaniDataTableAdapters
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzDispDataSet
Imports Jalnorex.Ixvorio.Shz.Data2005.Shz10PerFhyo5_2KaniDataTableAdapters

Partial Public Class ShzOutputStyleConvertLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

#Region " 消費税集計表10%(付表5-2) "

    ''' <summary>
    ''' 消費税集計表10%(付表5-2)を設定する
    ''' </summary>
    Private Sub Set10PerFhyo5_2KaniDataFrom6ShuFhyo5_2Kani()

        ' Target row. The typed indexer returns the row that lives in the table, so each
        ' assignment through this variable changes dataResultDs itself, not a detached copy.
        Dim _Row As Shz10PerFhyo5_2KaniData.T_Shz10PerFhyo5_2KaniRow
        ' Source row. It is only read and never written, so the source table keeps its values.
        Dim _From6ShuFhyo52KaniRow As Shz6ShuFhyo5_2KaniData.T_Shz6ShuFhyo5_2KaniRow

        ' Only row 0 is read, and any later source rows are ignored. The table must hold at least
        ' one row: indexing an empty row collection throws an exception rather than returning
        ' Nothing, and nothing here checks Count first.
        _From6ShuFhyo52KaniRow = dataResultDs.Shz6ShuFhyo52Kani.T_Shz6ShuFhyo5_2Kani(0)

        '消費税集計表10%(付表5-2)のデータテーブルの１行目を使用する（必須項目は必ず1レコードが存在）
        _Row = dataResultDs.Shz10PerFhyo5_2Kani.T_Shz10PerFhyo5_2Kani(0)

        '主キー
        _Row.NJimushoID = _From6ShuFhyo52KaniRow.NJimushoID
        ' The key pair is written onto the existing target row instead of being used to look a row
        ' up. Whatever key the target row held before, it now carries the source's NJimushoID and
        ' NNaibuID.
        _Row.NNaibuID = _From6ShuFhyo52KaniRow.NNaibuID


        '1A
        _Row.NFhyo5_2Kingaku1A = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku1A
        _Row.NFhyo5_2Kingaku1AKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku1AKbn

        '1B
        _Row.NFhyo5_2Kingaku1B = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku1B
        ' Same pairing for column B: both the amount and its Kbn come from the source's 1B
        ' columns, with no change of letter.
        _Row.NFhyo5_2Kingaku1BKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku1BKbn

        '1C
        _Row.NFhyo5_2Kingaku1C = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku1C
        _Row.NFhyo5_2Kingaku1CKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku1CKbn

        '1X
        _Row.NFhyo5_2Kingaku1X = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku1D

        '2A
        _Row.NFhyo5_2Kingaku2A = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku2A

        '2B
        _Row.NFhyo5_2Kingaku2B = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku2B

        '2C
        _Row.NFhyo5_2Kingaku2C = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku2C

        '2X
        _Row.NFhyo5_2Kingaku2X = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku2D

        '3A
        _Row.NFhyo5_2Kingaku3A = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku3A

        '3B
        _Row.NFhyo5_2Kingaku3B = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku3B

        '3C
        _Row.NFhyo5_2Kingaku3C = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku3C

        '3X
        _Row.NFhyo5_2Kingaku3X = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku3D

        '4A
        _Row.NFhyo5_2Kingaku4A = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku4A

        '4B
        _Row.NFhyo5_2Kingaku4B = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku4B

        '4C
        _Row.NFhyo5_2Kingaku4C = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku4C

        '4X
        _Row.NFhyo5_2Kingaku4X = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku4D

        '5A
        _Row.NFhyo5_2Kingaku5A = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku5A

        '5B
        _Row.NFhyo5_2Kingaku5B = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku5B

        '5C
        _Row.NFhyo5_2Kingaku5C = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku5C

        '5X
        _Row.NFhyo5_2Kingaku5X = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku5D

        '6A
        _Row.NFhyo5_2Kingaku6A = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku6A
        _Row.NFhyo5_2Kingaku6AKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku6AKbn

        '6B
        _Row.NFhyo5_2Kingaku6B = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku6B
        ' The 6B Kbn is read from the source's 6BKbn, keeping the same letter as its amount.
        _Row.NFhyo5_2Kingaku6BKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku6BKbn

        '6C
        _Row.NFhyo5_2Kingaku6C = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku6C
        _Row.NFhyo5_2Kingaku6CKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku6CKbn

        '6X
        _Row.NFhyo5_2Kingaku6X = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku6D

        '7A
        _Row.NFhyo5_2Kingaku7A = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku7A

        '7B
        _Row.NFhyo5_2Kingaku7B = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku7B

        '7C
        _Row.NFhyo5_2Kingaku7C = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku7C

        '7X
        _Row.NFhyo5_2Kingaku7X = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku7D

        '8A
        _Row.NFhyo5_2Kingaku8A = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku8A

        '8B
        _Row.NFhyo5_2Kingaku8B = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku8B

        '8C
        _Row.NFhyo5_2Kingaku8C = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku8C

        '8X
        _Row.NFhyo5_2Kingaku8X = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku8D

        '9A
        _Row.NFhyo5_2Kingaku9A = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku9A

        '9B
        _Row.NFhyo5_2Kingaku9B = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku9B

        '9C
        _Row.NFhyo5_2Kingaku9C = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku9C

        '9X
        _Row.NFhyo5_2Kingaku9X = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku9D

        '10A
        _Row.NFhyo5_2Kingaku10A = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku10A

        '10B
        _Row.NFhyo5_2Kingaku10B = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku10B

        '10C
        _Row.NFhyo5_2Kingaku10C = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku10C

        '10X
        _Row.NFhyo5_2Kingaku10X = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku10D

        '11A
        _Row.NFhyo5_2Kingaku11A = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku11A

        '11B
        _Row.NFhyo5_2Kingaku11B = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku11B

        '11C
        _Row.NFhyo5_2Kingaku11C = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku11C

        '11X
        _Row.NFhyo5_2Kingaku11X = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku11D

        '12A
        _Row.NFhyo5_2Kingaku12A = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku12A

        '12B
        _Row.NFhyo5_2Kingaku12B = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku12B

        '12C
        _Row.NFhyo5_2Kingaku12C = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku12C

        '12X
        _Row.NFhyo5_2Kingaku12X = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku12D

        '13A
        _Row.NFhyo5_2Kingaku13A = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku13A

        '13B
        _Row.NFhyo5_2Kingaku13B = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku13B

        '13C
        _Row.NFhyo5_2Kingaku13C = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku13C

        '13X
        _Row.NFhyo5_2Kingaku13X = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku13D

        '14A
        _Row.NFhyo5_2Kingaku14A = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku14A
        _Row.NFhyo5_2Kingaku14AKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku14AKbn

        '14B
        _Row.NFhyo5_2Kingaku14B = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku14B
        ' Each assignment reads only the source row and writes only the target row. Because no
        ' step depends on an earlier one, reordering the assignments changes nothing. If an
        ' assignment is removed, that target column keeps whatever value it held before.
        _Row.NFhyo5_2Kingaku14BKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku14BKbn

        '14C
        _Row.NFhyo5_2Kingaku14C = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku14C
        _Row.NFhyo5_2Kingaku14CKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku14CKbn

        '14X
        _Row.NFhyo5_2Kingaku14X = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku14D

        '15A
        _Row.NFhyo5_2Kingaku15A = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku15A
        _Row.NFhyo5_2Kingaku15AKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku15AKbn

        '15B
        _Row.NFhyo5_2Kingaku15B = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku15B
        _Row.NFhyo5_2Kingaku15BKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku15BKbn

        '15C
        _Row.NFhyo5_2Kingaku15C = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku15C
        ' A copied Kbn is not compared with its amount. A source row in which the two disagree is
        ' reproduced on the target exactly as it is.
        _Row.NFhyo5_2Kingaku15CKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku15CKbn

        '15X
        _Row.NFhyo5_2Kingaku15X = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku15D

        '16A
        _Row.NFhyo5_2Kingaku16A = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku16A
        _Row.NFhyo5_2Kingaku16AKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku16AKbn

        '16B
        _Row.NFhyo5_2Kingaku16B = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku16B
        ' The Kbn for 16B is taken from 16BKbn, not from any line-16 total, so each column's flag
        ' stays independent of the others.
        _Row.NFhyo5_2Kingaku16BKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku16BKbn

        '16C
        _Row.NFhyo5_2Kingaku16C = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku16C
        _Row.NFhyo5_2Kingaku16CKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku16CKbn

        '16X
        _Row.NFhyo5_2Kingaku16X = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku16D

        '17A
        _Row.NFhyo5_2Kingaku17A = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku17A
        _Row.NFhyo5_2Kingaku17AKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku17AKbn

        '17B
        _Row.NFhyo5_2Kingaku17B = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku17B
        _Row.NFhyo5_2Kingaku17BKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku17BKbn

        '17C
        _Row.NFhyo5_2Kingaku17C = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku17C
        _Row.NFhyo5_2Kingaku17CKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku17CKbn

        '17X
        _Row.NFhyo5_2Kingaku17X = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku17D

        '18A
        _Row.NFhyo5_2Kingaku18A = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku18A
        _Row.NFhyo5_2Kingaku18AKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku18AKbn

        '18B
        _Row.NFhyo5_2Kingaku18B = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku18B
        _Row.NFhyo5_2Kingaku18BKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku18BKbn

        '18C
        _Row.NFhyo5_2Kingaku18C = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku18C
        _Row.NFhyo5_2Kingaku18CKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku18CKbn

        '18X
        _Row.NFhyo5_2Kingaku18X = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku18D

        '19A
        _Row.NFhyo5_2Kingaku19A = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku19A
        _Row.NFhyo5_2Kingaku19AKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku19AKbn

        '19B
        _Row.NFhyo5_2Kingaku19B = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku19B
        _Row.NFhyo5_2Kingaku19BKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku19BKbn

        '19C
        _Row.NFhyo5_2Kingaku19C = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku19C
        _Row.NFhyo5_2Kingaku19CKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku19CKbn

        '19X
        _Row.NFhyo5_2Kingaku19X = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku19D

        '20A
        _Row.NFhyo5_2Kingaku20A = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku20A
        _Row.NFhyo5_2Kingaku20AKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku20AKbn

        '20B
        _Row.NFhyo5_2Kingaku20B = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku20B
        _Row.NFhyo5_2Kingaku20BKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku20BKbn

        '20C
        _Row.NFhyo5_2Kingaku20C = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku20C
        _Row.NFhyo5_2Kingaku20CKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku20CKbn

        '20X
        _Row.NFhyo5_2Kingaku20X = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku20D

        '21A
        _Row.NFhyo5_2Kingaku21AMinashi = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku21AMinashi
        _Row.NFhyo5_2Kingaku21A = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku21A
        ' The 21A Kbn pairs with the amount above, not with the Minashi value, which has no Kbn of
        ' its own.
        _Row.NFhyo5_2Kingaku21AKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku21AKbn

        '21B
        _Row.NFhyo5_2Kingaku21BMinashi = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku21BMinashi
        ' Column B repeats the triple from column A: Minashi value, then amount, then Kbn, all
        ' with matching letters.
        _Row.NFhyo5_2Kingaku21B = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku21B
        _Row.NFhyo5_2Kingaku21BKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku21BKbn

        '21C
        _Row.NFhyo5_2Kingaku21CMinashi = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku21CMinashi
        ' For 21C, the Minashi value and the amount come from separate source columns and are
        ' copied without any check between them.
        _Row.NFhyo5_2Kingaku21C = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku21C
        _Row.NFhyo5_2Kingaku21CKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku21CKbn

        '21X
        _Row.NFhyo5_2Kingaku21XMinashi = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku21DMinashi
        _Row.NFhyo5_2Kingaku21X = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku21D

        '22A
        _Row.NFhyo5_2Kingaku22A = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku22A
        _Row.NFhyo5_2Kingaku22AKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku22AKbn

        '22B
        _Row.NFhyo5_2Kingaku22B = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku22B
        _Row.NFhyo5_2Kingaku22BKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku22BKbn

        '22C
        _Row.NFhyo5_2Kingaku22C = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku22C
        _Row.NFhyo5_2Kingaku22CKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku22CKbn

        '22X
        _Row.NFhyo5_2Kingaku22X = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku22D

        '23A
        _Row.NFhyo5_2Kingaku23A = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku23A
        _Row.NFhyo5_2Kingaku23AKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku23AKbn

        '23B
        _Row.NFhyo5_2Kingaku23B = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku23B
        _Row.NFhyo5_2Kingaku23BKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku23BKbn

        '23C
        _Row.NFhyo5_2Kingaku23C = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku23C
        _Row.NFhyo5_2Kingaku23CKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku23CKbn

        '23X
        _Row.NFhyo5_2Kingaku23X = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku23D

        '24A
        _Row.NFhyo5_2Kingaku24A = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku24A
        _Row.NFhyo5_2Kingaku24AKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku24AKbn

        '24B
        _Row.NFhyo5_2Kingaku24B = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku24B
        _Row.NFhyo5_2Kingaku24BKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku24BKbn

        '24C
        _Row.NFhyo5_2Kingaku24C = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku24C
        _Row.NFhyo5_2Kingaku24CKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku24CKbn

        '24X
        _Row.NFhyo5_2Kingaku24X = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku24D

        '25A
        _Row.NFhyo5_2Kingaku25A = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku25A
        _Row.NFhyo5_2Kingaku25AKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku25AKbn

        '25B
        _Row.NFhyo5_2Kingaku25B = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku25B
        _Row.NFhyo5_2Kingaku25BKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku25BKbn

        '25C
        _Row.NFhyo5_2Kingaku25C = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku25C
        _Row.NFhyo5_2Kingaku25CKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku25CKbn

        '25X
        _Row.NFhyo5_2Kingaku25X = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku25D

        '26A
        _Row.NFhyo5_2Kingaku26A = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku26A
        ' The 26A amount and its Kbn move together, so the target row never gets one of them
        ' without the other.
        _Row.NFhyo5_2Kingaku26AKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku26AKbn

        '26B
        _Row.NFhyo5_2Kingaku26B = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku26B
        _Row.NFhyo5_2Kingaku26BKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku26BKbn

        '26C
        _Row.NFhyo5_2Kingaku26C = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku26C
        _Row.NFhyo5_2Kingaku26CKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku26CKbn

        '26X
        _Row.NFhyo5_2Kingaku26X = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku26D

        '27A
        _Row.NFhyo5_2Kingaku27A = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku27A
        _Row.NFhyo5_2Kingaku27AKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku27AKbn

        '27B
        _Row.NFhyo5_2Kingaku27B = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku27B
        _Row.NFhyo5_2Kingaku27BKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku27BKbn

        '27C
        _Row.NFhyo5_2Kingaku27C = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku27C
        _Row.NFhyo5_2Kingaku27CKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku27CKbn

        '27X
        _Row.NFhyo5_2Kingaku27X = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku27D

        '28A
        _Row.NFhyo5_2Kingaku28A = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku28A
        _Row.NFhyo5_2Kingaku28AKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku28AKbn

        '28B
        _Row.NFhyo5_2Kingaku28B = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku28B
        _Row.NFhyo5_2Kingaku28BKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku28BKbn

        '28C
        _Row.NFhyo5_2Kingaku28C = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku28C
        _Row.NFhyo5_2Kingaku28CKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku28CKbn

        '28X
        _Row.NFhyo5_2Kingaku28X = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku28D

        '29A
        _Row.NFhyo5_2Kingaku29A = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku29A
        _Row.NFhyo5_2Kingaku29AKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku29AKbn

        '29B
        _Row.NFhyo5_2Kingaku29B = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku29B
        _Row.NFhyo5_2Kingaku29BKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku29BKbn

        '29C
        _Row.NFhyo5_2Kingaku29C = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku29C
        _Row.NFhyo5_2Kingaku29CKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku29CKbn

        '29X
        _Row.NFhyo5_2Kingaku29X = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku29D

        '30A
        _Row.NFhyo5_2Kingaku30A = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku30A
        _Row.NFhyo5_2Kingaku30AKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku30AKbn

        '30B
        _Row.NFhyo5_2Kingaku30B = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku30B
        _Row.NFhyo5_2Kingaku30BKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku30BKbn

        '30C
        _Row.NFhyo5_2Kingaku30C = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku30C
        _Row.NFhyo5_2Kingaku30CKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku30CKbn

        '30X
        _Row.NFhyo5_2Kingaku30X = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku30D

        '31A
        _Row.NFhyo5_2Kingaku31A = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku31A
        _Row.NFhyo5_2Kingaku31AKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku31AKbn

        '31B
        _Row.NFhyo5_2Kingaku31B = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku31B
        _Row.NFhyo5_2Kingaku31BKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku31BKbn

        '31C
        _Row.NFhyo5_2Kingaku31C = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku31C
        _Row.NFhyo5_2Kingaku31CKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku31CKbn

        '31X
        _Row.NFhyo5_2Kingaku31X = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku31D

        '32A
        _Row.NFhyo5_2Kingaku32A = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku32A
        _Row.NFhyo5_2Kingaku32AKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku32AKbn

        '32B
        _Row.NFhyo5_2Kingaku32B = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku32B
        _Row.NFhyo5_2Kingaku32BKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku32BKbn

        '32C
        _Row.NFhyo5_2Kingaku32C = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku32C
        _Row.NFhyo5_2Kingaku32CKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku32CKbn

        '32X
        _Row.NFhyo5_2Kingaku32X = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku32D

        '33A
        _Row.NFhyo5_2Kingaku33A = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku33A
        _Row.NFhyo5_2Kingaku33AKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku33AKbn

        '33B
        _Row.NFhyo5_2Kingaku33B = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku33B
        _Row.NFhyo5_2Kingaku33BKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku33BKbn

        '33C
        _Row.NFhyo5_2Kingaku33C = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku33C
        _Row.NFhyo5_2Kingaku33CKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku33CKbn

        '33X
        _Row.NFhyo5_2Kingaku33X = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku33D

        '34A
        _Row.NFhyo5_2Kingaku34A = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku34A
        _Row.NFhyo5_2Kingaku34AKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku34AKbn

        '34B
        _Row.NFhyo5_2Kingaku34B = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku34B
        _Row.NFhyo5_2Kingaku34BKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku34BKbn

        '34C
        _Row.NFhyo5_2Kingaku34C = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku34C
        _Row.NFhyo5_2Kingaku34CKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku34CKbn

        '34X
        _Row.NFhyo5_2Kingaku34X = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku34D

        '35A
        _Row.NFhyo5_2Kingaku35A = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku35A
        _Row.NFhyo5_2Kingaku35AKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku35AKbn

        '35B
        _Row.NFhyo5_2Kingaku35B = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku35B
        _Row.NFhyo5_2Kingaku35BKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku35BKbn

        '35C
        _Row.NFhyo5_2Kingaku35C = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku35C
        _Row.NFhyo5_2Kingaku35CKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku35CKbn

        '35X
        _Row.NFhyo5_2Kingaku35X = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku35D

        '36A
        _Row.NFhyo5_2Kingaku36A = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku36A
        _Row.NFhyo5_2Kingaku36AKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku36AKbn

        '36B
        _Row.NFhyo5_2Kingaku36B = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku36B
        _Row.NFhyo5_2Kingaku36BKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku36BKbn

        '36C
        _Row.NFhyo5_2Kingaku36C = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku36C
        _Row.NFhyo5_2Kingaku36CKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku36CKbn

        '36X
        _Row.NFhyo5_2Kingaku36X = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku36D

        '37A
        _Row.NFhyo5_2Keisanshiki37A = _From6ShuFhyo52KaniRow.NFhyo5_2Keisanshiki37A
        _Row.NFhyo5_2Keisanshiki37AKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Keisanshiki37AKbn
        ' The Kingaku 37A amount is copied separately from the Keisanshiki value above it; nothing
        ' here derives one from the other.
        _Row.NFhyo5_2Kingaku37A = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku37A
        ' This is the Kbn for the 37A amount, which is separate from the 37A Keisanshiki Kbn
        ' copied two lines earlier.
        _Row.NFhyo5_2Kingaku37AKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku37AKbn

        '37B
        _Row.NFhyo5_2Keisanshiki37B = _From6ShuFhyo52KaniRow.NFhyo5_2Keisanshiki37B
        ' Column B repeats the four-column pattern: Keisanshiki, its Kbn, amount, and the amount's
        ' Kbn.
        _Row.NFhyo5_2Keisanshiki37BKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Keisanshiki37BKbn
        _Row.NFhyo5_2Kingaku37B = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku37B
        _Row.NFhyo5_2Kingaku37BKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku37BKbn

        '37C
        _Row.NFhyo5_2Keisanshiki37C = _From6ShuFhyo52KaniRow.NFhyo5_2Keisanshiki37C
        ' Column C takes the same four assignments, in the same order as A and B.
        _Row.NFhyo5_2Keisanshiki37CKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Keisanshiki37CKbn
        _Row.NFhyo5_2Kingaku37C = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku37C
        _Row.NFhyo5_2Kingaku37CKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku37CKbn

        '37X
        _Row.NFhyo5_2Keisanshiki37X = _From6ShuFhyo52KaniRow.NFhyo5_2Keisanshiki37D
        ' 37X is the only X column that receives a Kbn. That Kbn belongs to the Keisanshiki value
        ' and is read from Keisanshiki37DKbn; the Kingaku37X amount below gets no Kbn.
        _Row.NFhyo5_2Keisanshiki37XKbn = _From6ShuFhyo52KaniRow.NFhyo5_2Keisanshiki37DKbn
        ' This is the last copy. The method then ends without calling AcceptChanges or saving, so
        ' the edited target row stays in dataResultDs as it is for whatever reads it next.
        _Row.NFhyo5_2Kingaku37X = _From6ShuFhyo52KaniRow.NFhyo5_2Kingaku37D


    End Sub

#End Region

End Class
