Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Shz.BusinessLogic2005.CustomizeLogic
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzConvertTableAdapters

Partial Public Class ShzOutputStyleConvertLogic
    Inherits BusinessLogicBase

#Region "Styleå¤æ"

#Region "8å·æ§å¼ï¼å¹æ¸æå¤æï¼"

#Region "æ§å¼8ï¼æåºãã¼ã¿ãã2-5å·æ§å¼ã®ãã¼ã¿ã«è¨­å®"

    ''' <summary>
    ''' Copies the first row of the old-layout worksheet table into the first row of the
    ''' new-layout table in dataResultDs, and clears the line that only the new layout has. Both
    ''' tables must already hold a row at index 0. On an empty table the indexer throws before
    ''' anything is written. Rows after the first are not touched.
    ''' </summary>
    Private Sub Set8PerFuhyo52DataFrom6ShuFuhyo52()
        ' 2-5å·æ§å¼å³
        Dim shz6ShuFhyo52 As Shz6ShuFhyo5_2KaniData.T_Shz6ShuFhyo5_2KaniRow
        ' Both variables hold references to rows already stored in dataResultDs, so every write
        ' below changes the target table's row in place and no Add or ImportRow call follows.
        Dim shz8perFhyo52 As Shz8perFhyo5_2KaniData.T_Shz8perFhyo5_2KaniRow
        ' Source and target are separate rows, so the shifted assignments below never
        ' overwrite a value before it is read, and their order does not affect the result.
        shz6ShuFhyo52 = dataResultDs.Shz6ShuFhyo52Kani.T_Shz6ShuFhyo5_2Kani(0)
        ' Each row is fetched through its own table property of dataResultDs, so both tables must
        ' be filled in that same result dataset before this method runs; only the pair at index 0
        ' is linked, whatever the row counts.
        shz8perFhyo52 = dataResultDs.Shz8perFhyo52Kani.T_Shz8perFhyo5_2Kani(0)

        '-å³ä¸
        shz8perFhyo52.NJimushoID = shz6ShuFhyo52.NJimushoID
        ' Each read goes through a typed row property. In a generated typed dataset such a getter
        ' throws when its column holds DBNull, unless the schema gives the column a null value. A
        ' null source column would therefore stop the copy partway, with the earlier target
        ' columns already written.
        shz8perFhyo52.NNaibuID = shz6ShuFhyo52.NNaibuID
        ' Column groups 1 through 11 map one to one with no shift, so old 1A goes to new 1A and
        ' old 11D goes to new 11D. In group 1 only A, B and C carry a Kbn flag; D has none, so
        ' only its amount is copied.
        shz8perFhyo52.NFhyo5_2Kingaku1A = shz6ShuFhyo52.NFhyo5_2Kingaku1A
        shz8perFhyo52.NFhyo5_2Kingaku1AKbn = shz6ShuFhyo52.NFhyo5_2Kingaku1AKbn
        shz8perFhyo52.NFhyo5_2Kingaku1B = shz6ShuFhyo52.NFhyo5_2Kingaku1B
        shz8perFhyo52.NFhyo5_2Kingaku1BKbn = shz6ShuFhyo52.NFhyo5_2Kingaku1BKbn
        shz8perFhyo52.NFhyo5_2Kingaku1C = shz6ShuFhyo52.NFhyo5_2Kingaku1C
        shz8perFhyo52.NFhyo5_2Kingaku1CKbn = shz6ShuFhyo52.NFhyo5_2Kingaku1CKbn
        shz8perFhyo52.NFhyo5_2Kingaku1D = shz6ShuFhyo52.NFhyo5_2Kingaku1D
        ' Groups 2 to 5 have no Kbn columns in either row, so only the four amounts A to D are
        ' carried for each.
        shz8perFhyo52.NFhyo5_2Kingaku2A = shz6ShuFhyo52.NFhyo5_2Kingaku2A
        shz8perFhyo52.NFhyo5_2Kingaku2B = shz6ShuFhyo52.NFhyo5_2Kingaku2B
        shz8perFhyo52.NFhyo5_2Kingaku2C = shz6ShuFhyo52.NFhyo5_2Kingaku2C
        shz8perFhyo52.NFhyo5_2Kingaku2D = shz6ShuFhyo52.NFhyo5_2Kingaku2D
        shz8perFhyo52.NFhyo5_2Kingaku3A = shz6ShuFhyo52.NFhyo5_2Kingaku3A
        shz8perFhyo52.NFhyo5_2Kingaku3B = shz6ShuFhyo52.NFhyo5_2Kingaku3B
        shz8perFhyo52.NFhyo5_2Kingaku3C = shz6ShuFhyo52.NFhyo5_2Kingaku3C
        shz8perFhyo52.NFhyo5_2Kingaku3D = shz6ShuFhyo52.NFhyo5_2Kingaku3D
        shz8perFhyo52.NFhyo5_2Kingaku4A = shz6ShuFhyo52.NFhyo5_2Kingaku4A
        shz8perFhyo52.NFhyo5_2Kingaku4B = shz6ShuFhyo52.NFhyo5_2Kingaku4B
        shz8perFhyo52.NFhyo5_2Kingaku4C = shz6ShuFhyo52.NFhyo5_2Kingaku4C
        shz8perFhyo52.NFhyo5_2Kingaku4D = shz6ShuFhyo52.NFhyo5_2Kingaku4D
        shz8perFhyo52.NFhyo5_2Kingaku5A = shz6ShuFhyo52.NFhyo5_2Kingaku5A
        shz8perFhyo52.NFhyo5_2Kingaku5B = shz6ShuFhyo52.NFhyo5_2Kingaku5B
        shz8perFhyo52.NFhyo5_2Kingaku5C = shz6ShuFhyo52.NFhyo5_2Kingaku5C
        shz8perFhyo52.NFhyo5_2Kingaku5D = shz6ShuFhyo52.NFhyo5_2Kingaku5D
        ' Group 6 follows the pattern of group 1: Kbn flags on A, B and C, and none on D.
        shz8perFhyo52.NFhyo5_2Kingaku6A = shz6ShuFhyo52.NFhyo5_2Kingaku6A
        shz8perFhyo52.NFhyo5_2Kingaku6AKbn = shz6ShuFhyo52.NFhyo5_2Kingaku6AKbn
        shz8perFhyo52.NFhyo5_2Kingaku6B = shz6ShuFhyo52.NFhyo5_2Kingaku6B
        shz8perFhyo52.NFhyo5_2Kingaku6BKbn = shz6ShuFhyo52.NFhyo5_2Kingaku6BKbn
        shz8perFhyo52.NFhyo5_2Kingaku6C = shz6ShuFhyo52.NFhyo5_2Kingaku6C
        shz8perFhyo52.NFhyo5_2Kingaku6CKbn = shz6ShuFhyo52.NFhyo5_2Kingaku6CKbn
        shz8perFhyo52.NFhyo5_2Kingaku6D = shz6ShuFhyo52.NFhyo5_2Kingaku6D
        shz8perFhyo52.NFhyo5_2Kingaku7A = shz6ShuFhyo52.NFhyo5_2Kingaku7A
        shz8perFhyo52.NFhyo5_2Kingaku7B = shz6ShuFhyo52.NFhyo5_2Kingaku7B
        shz8perFhyo52.NFhyo5_2Kingaku7C = shz6ShuFhyo52.NFhyo5_2Kingaku7C
        shz8perFhyo52.NFhyo5_2Kingaku7D = shz6ShuFhyo52.NFhyo5_2Kingaku7D
        ' From group 7 through group 11, A to C have no flags. Instead, the D column has a Wariai
        ' value with its own Kbn flag, and both are copied beside the D amount.
        shz8perFhyo52.NFhyo5_2Kingaku7DWariai = shz6ShuFhyo52.NFhyo5_2Kingaku7DWariai
        shz8perFhyo52.NFhyo5_2Kingaku7DWariaiKbn = shz6ShuFhyo52.NFhyo5_2Kingaku7DWariaiKbn
        shz8perFhyo52.NFhyo5_2Kingaku8A = shz6ShuFhyo52.NFhyo5_2Kingaku8A
        shz8perFhyo52.NFhyo5_2Kingaku8B = shz6ShuFhyo52.NFhyo5_2Kingaku8B
        shz8perFhyo52.NFhyo5_2Kingaku8C = shz6ShuFhyo52.NFhyo5_2Kingaku8C
        shz8perFhyo52.NFhyo5_2Kingaku8D = shz6ShuFhyo52.NFhyo5_2Kingaku8D
        shz8perFhyo52.NFhyo5_2Kingaku8DWariai = shz6ShuFhyo52.NFhyo5_2Kingaku8DWariai
        shz8perFhyo52.NFhyo5_2Kingaku8DWariaiKbn = shz6ShuFhyo52.NFhyo5_2Kingaku8DWariaiKbn
        shz8perFhyo52.NFhyo5_2Kingaku9A = shz6ShuFhyo52.NFhyo5_2Kingaku9A
        shz8perFhyo52.NFhyo5_2Kingaku9B = shz6ShuFhyo52.NFhyo5_2Kingaku9B
        shz8perFhyo52.NFhyo5_2Kingaku9C = shz6ShuFhyo52.NFhyo5_2Kingaku9C
        shz8perFhyo52.NFhyo5_2Kingaku9D = shz6ShuFhyo52.NFhyo5_2Kingaku9D
        shz8perFhyo52.NFhyo5_2Kingaku9DWariai = shz6ShuFhyo52.NFhyo5_2Kingaku9DWariai
        shz8perFhyo52.NFhyo5_2Kingaku9DWariaiKbn = shz6ShuFhyo52.NFhyo5_2Kingaku9DWariaiKbn
        shz8perFhyo52.NFhyo5_2Kingaku10A = shz6ShuFhyo52.NFhyo5_2Kingaku10A
        shz8perFhyo52.NFhyo5_2Kingaku10B = shz6ShuFhyo52.NFhyo5_2Kingaku10B
        shz8perFhyo52.NFhyo5_2Kingaku10C = shz6ShuFhyo52.NFhyo5_2Kingaku10C
        shz8perFhyo52.NFhyo5_2Kingaku10D = shz6ShuFhyo52.NFhyo5_2Kingaku10D
        shz8perFhyo52.NFhyo5_2Kingaku10DWariai = shz6ShuFhyo52.NFhyo5_2Kingaku10DWariai
        shz8perFhyo52.NFhyo5_2Kingaku10DWariaiKbn = shz6ShuFhyo52.NFhyo5_2Kingaku10DWariaiKbn
        shz8perFhyo52.NFhyo5_2Kingaku11A = shz6ShuFhyo52.NFhyo5_2Kingaku11A
        shz8perFhyo52.NFhyo5_2Kingaku11B = shz6ShuFhyo52.NFhyo5_2Kingaku11B
        shz8perFhyo52.NFhyo5_2Kingaku11C = shz6ShuFhyo52.NFhyo5_2Kingaku11C
        shz8perFhyo52.NFhyo5_2Kingaku11D = shz6ShuFhyo52.NFhyo5_2Kingaku11D
        shz8perFhyo52.NFhyo5_2Kingaku11DWariai = shz6ShuFhyo52.NFhyo5_2Kingaku11DWariai
        shz8perFhyo52.NFhyo5_2Kingaku11DWariaiKbn = shz6ShuFhyo52.NFhyo5_2Kingaku11DWariaiKbn
        ' The shift starts here. Nothing from old group 12 is read, and old 13 fills new 12, so
        ' every new group from 12 on reads a higher-numbered old group. For example, new 12A reads
        ' old 13A and new 13A reads old 14A. New 12 has no Kbn columns, like groups 2 to 5.
        shz8perFhyo52.NFhyo5_2Kingaku12A = shz6ShuFhyo52.NFhyo5_2Kingaku13A
        shz8perFhyo52.NFhyo5_2Kingaku12B = shz6ShuFhyo52.NFhyo5_2Kingaku13B
        shz8perFhyo52.NFhyo5_2Kingaku12C = shz6ShuFhyo52.NFhyo5_2Kingaku13C
        shz8perFhyo52.NFhyo5_2Kingaku12D = shz6ShuFhyo52.NFhyo5_2Kingaku13D
        ' The offset is one for new groups 13 to 17, which read old 14 to 18. From here to the
        ' end, A, B and C each bring their Kbn flag and D does not.
        shz8perFhyo52.NFhyo5_2Kingaku13A = shz6ShuFhyo52.NFhyo5_2Kingaku14A
        shz8perFhyo52.NFhyo5_2Kingaku13AKbn = shz6ShuFhyo52.NFhyo5_2Kingaku14AKbn
        shz8perFhyo52.NFhyo5_2Kingaku13B = shz6ShuFhyo52.NFhyo5_2Kingaku14B
        shz8perFhyo52.NFhyo5_2Kingaku13BKbn = shz6ShuFhyo52.NFhyo5_2Kingaku14BKbn
        shz8perFhyo52.NFhyo5_2Kingaku13C = shz6ShuFhyo52.NFhyo5_2Kingaku14C
        shz8perFhyo52.NFhyo5_2Kingaku13CKbn = shz6ShuFhyo52.NFhyo5_2Kingaku14CKbn
        shz8perFhyo52.NFhyo5_2Kingaku13D = shz6ShuFhyo52.NFhyo5_2Kingaku14D
        shz8perFhyo52.NFhyo5_2Kingaku14A = shz6ShuFhyo52.NFhyo5_2Kingaku15A
        shz8perFhyo52.NFhyo5_2Kingaku14AKbn = shz6ShuFhyo52.NFhyo5_2Kingaku15AKbn
        shz8perFhyo52.NFhyo5_2Kingaku14B = shz6ShuFhyo52.NFhyo5_2Kingaku15B
        shz8perFhyo52.NFhyo5_2Kingaku14BKbn = shz6ShuFhyo52.NFhyo5_2Kingaku15BKbn
        shz8perFhyo52.NFhyo5_2Kingaku14C = shz6ShuFhyo52.NFhyo5_2Kingaku15C
        shz8perFhyo52.NFhyo5_2Kingaku14CKbn = shz6ShuFhyo52.NFhyo5_2Kingaku15CKbn
        shz8perFhyo52.NFhyo5_2Kingaku14D = shz6ShuFhyo52.NFhyo5_2Kingaku15D
        shz8perFhyo52.NFhyo5_2Kingaku15A = shz6ShuFhyo52.NFhyo5_2Kingaku16A
        shz8perFhyo52.NFhyo5_2Kingaku15AKbn = shz6ShuFhyo52.NFhyo5_2Kingaku16AKbn
        shz8perFhyo52.NFhyo5_2Kingaku15B = shz6ShuFhyo52.NFhyo5_2Kingaku16B
        shz8perFhyo52.NFhyo5_2Kingaku15BKbn = shz6ShuFhyo52.NFhyo5_2Kingaku16BKbn
        shz8perFhyo52.NFhyo5_2Kingaku15C = shz6ShuFhyo52.NFhyo5_2Kingaku16C
        shz8perFhyo52.NFhyo5_2Kingaku15CKbn = shz6ShuFhyo52.NFhyo5_2Kingaku16CKbn
        shz8perFhyo52.NFhyo5_2Kingaku15D = shz6ShuFhyo52.NFhyo5_2Kingaku16D
        shz8perFhyo52.NFhyo5_2Kingaku16A = shz6ShuFhyo52.NFhyo5_2Kingaku17A
        shz8perFhyo52.NFhyo5_2Kingaku16AKbn = shz6ShuFhyo52.NFhyo5_2Kingaku17AKbn
        shz8perFhyo52.NFhyo5_2Kingaku16B = shz6ShuFhyo52.NFhyo5_2Kingaku17B
        shz8perFhyo52.NFhyo5_2Kingaku16BKbn = shz6ShuFhyo52.NFhyo5_2Kingaku17BKbn
        shz8perFhyo52.NFhyo5_2Kingaku16C = shz6ShuFhyo52.NFhyo5_2Kingaku17C
        shz8perFhyo52.NFhyo5_2Kingaku16CKbn = shz6ShuFhyo52.NFhyo5_2Kingaku17CKbn
        shz8perFhyo52.NFhyo5_2Kingaku16D = shz6ShuFhyo52.NFhyo5_2Kingaku17D
        ' New 17 reads old 18, the last group before the next skipped one; a change to the offsets
        ' must keep these pairings in step.
        shz8perFhyo52.NFhyo5_2Kingaku17A = shz6ShuFhyo52.NFhyo5_2Kingaku18A
        shz8perFhyo52.NFhyo5_2Kingaku17AKbn = shz6ShuFhyo52.NFhyo5_2Kingaku18AKbn
        shz8perFhyo52.NFhyo5_2Kingaku17B = shz6ShuFhyo52.NFhyo5_2Kingaku18B
        shz8perFhyo52.NFhyo5_2Kingaku17BKbn = shz6ShuFhyo52.NFhyo5_2Kingaku18BKbn
        shz8perFhyo52.NFhyo5_2Kingaku17C = shz6ShuFhyo52.NFhyo5_2Kingaku18C
        shz8perFhyo52.NFhyo5_2Kingaku17CKbn = shz6ShuFhyo52.NFhyo5_2Kingaku18CKbn
        shz8perFhyo52.NFhyo5_2Kingaku17D = shz6ShuFhyo52.NFhyo5_2Kingaku18D
        ' Old group 19 is never read, so the offset grows to two. New 18 takes old 20, and the
        ' same offset holds from here through new 23, which reads old 25.
        shz8perFhyo52.NFhyo5_2Kingaku18A = shz6ShuFhyo52.NFhyo5_2Kingaku20A
        shz8perFhyo52.NFhyo5_2Kingaku18AKbn = shz6ShuFhyo52.NFhyo5_2Kingaku20AKbn
        shz8perFhyo52.NFhyo5_2Kingaku18B = shz6ShuFhyo52.NFhyo5_2Kingaku20B
        shz8perFhyo52.NFhyo5_2Kingaku18BKbn = shz6ShuFhyo52.NFhyo5_2Kingaku20BKbn
        shz8perFhyo52.NFhyo5_2Kingaku18C = shz6ShuFhyo52.NFhyo5_2Kingaku20C
        shz8perFhyo52.NFhyo5_2Kingaku18CKbn = shz6ShuFhyo52.NFhyo5_2Kingaku20CKbn
        shz8perFhyo52.NFhyo5_2Kingaku18D = shz6ShuFhyo52.NFhyo5_2Kingaku20D
        ' Only this line carries Minashi columns. Each one moves from old 21 to new 19
        ' together with its amount and Kbn flag.
        shz8perFhyo52.NFhyo5_2Kingaku19AMinashi = shz6ShuFhyo52.NFhyo5_2Kingaku21AMinashi
        shz8perFhyo52.NFhyo5_2Kingaku19A = shz6ShuFhyo52.NFhyo5_2Kingaku21A
        shz8perFhyo52.NFhyo5_2Kingaku19AKbn = shz6ShuFhyo52.NFhyo5_2Kingaku21AKbn
        shz8perFhyo52.NFhyo5_2Kingaku19BMinashi = shz6ShuFhyo52.NFhyo5_2Kingaku21BMinashi
        shz8perFhyo52.NFhyo5_2Kingaku19B = shz6ShuFhyo52.NFhyo5_2Kingaku21B
        shz8perFhyo52.NFhyo5_2Kingaku19BKbn = shz6ShuFhyo52.NFhyo5_2Kingaku21BKbn
        shz8perFhyo52.NFhyo5_2Kingaku19CMinashi = shz6ShuFhyo52.NFhyo5_2Kingaku21CMinashi
        shz8perFhyo52.NFhyo5_2Kingaku19C = shz6ShuFhyo52.NFhyo5_2Kingaku21C
        shz8perFhyo52.NFhyo5_2Kingaku19CKbn = shz6ShuFhyo52.NFhyo5_2Kingaku21CKbn
        shz8perFhyo52.NFhyo5_2Kingaku19DMinashi = shz6ShuFhyo52.NFhyo5_2Kingaku21DMinashi
        ' 19D copies its Minashi value but has no Kbn column, matching the D columns of the other
        ' shifted groups.
        shz8perFhyo52.NFhyo5_2Kingaku19D = shz6ShuFhyo52.NFhyo5_2Kingaku21D
        ' The offset stays two for new 20 to 23, which read old 22 to 25.
        shz8perFhyo52.NFhyo5_2Kingaku20A = shz6ShuFhyo52.NFhyo5_2Kingaku22A
        shz8perFhyo52.NFhyo5_2Kingaku20AKbn = shz6ShuFhyo52.NFhyo5_2Kingaku22AKbn
        shz8perFhyo52.NFhyo5_2Kingaku20B = shz6ShuFhyo52.NFhyo5_2Kingaku22B
        shz8perFhyo52.NFhyo5_2Kingaku20BKbn = shz6ShuFhyo52.NFhyo5_2Kingaku22BKbn
        shz8perFhyo52.NFhyo5_2Kingaku20C = shz6ShuFhyo52.NFhyo5_2Kingaku22C
        shz8perFhyo52.NFhyo5_2Kingaku20CKbn = shz6ShuFhyo52.NFhyo5_2Kingaku22CKbn
        shz8perFhyo52.NFhyo5_2Kingaku20D = shz6ShuFhyo52.NFhyo5_2Kingaku22D
        shz8perFhyo52.NFhyo5_2Kingaku21A = shz6ShuFhyo52.NFhyo5_2Kingaku23A
        shz8perFhyo52.NFhyo5_2Kingaku21AKbn = shz6ShuFhyo52.NFhyo5_2Kingaku23AKbn
        shz8perFhyo52.NFhyo5_2Kingaku21B = shz6ShuFhyo52.NFhyo5_2Kingaku23B
        shz8perFhyo52.NFhyo5_2Kingaku21BKbn = shz6ShuFhyo52.NFhyo5_2Kingaku23BKbn
        shz8perFhyo52.NFhyo5_2Kingaku21C = shz6ShuFhyo52.NFhyo5_2Kingaku23C
        shz8perFhyo52.NFhyo5_2Kingaku21CKbn = shz6ShuFhyo52.NFhyo5_2Kingaku23CKbn
        shz8perFhyo52.NFhyo5_2Kingaku21D = shz6ShuFhyo52.NFhyo5_2Kingaku23D
        shz8perFhyo52.NFhyo5_2Kingaku22A = shz6ShuFhyo52.NFhyo5_2Kingaku24A
        shz8perFhyo52.NFhyo5_2Kingaku22AKbn = shz6ShuFhyo52.NFhyo5_2Kingaku24AKbn
        shz8perFhyo52.NFhyo5_2Kingaku22B = shz6ShuFhyo52.NFhyo5_2Kingaku24B
        shz8perFhyo52.NFhyo5_2Kingaku22BKbn = shz6ShuFhyo52.NFhyo5_2Kingaku24BKbn
        shz8perFhyo52.NFhyo5_2Kingaku22C = shz6ShuFhyo52.NFhyo5_2Kingaku24C
        shz8perFhyo52.NFhyo5_2Kingaku22CKbn = shz6ShuFhyo52.NFhyo5_2Kingaku24CKbn
        shz8perFhyo52.NFhyo5_2Kingaku22D = shz6ShuFhyo52.NFhyo5_2Kingaku24D
        shz8perFhyo52.NFhyo5_2Kingaku23A = shz6ShuFhyo52.NFhyo5_2Kingaku25A
        shz8perFhyo52.NFhyo5_2Kingaku23AKbn = shz6ShuFhyo52.NFhyo5_2Kingaku25AKbn
        shz8perFhyo52.NFhyo5_2Kingaku23B = shz6ShuFhyo52.NFhyo5_2Kingaku25B
        shz8perFhyo52.NFhyo5_2Kingaku23BKbn = shz6ShuFhyo52.NFhyo5_2Kingaku25BKbn
        shz8perFhyo52.NFhyo5_2Kingaku23C = shz6ShuFhyo52.NFhyo5_2Kingaku25C
        shz8perFhyo52.NFhyo5_2Kingaku23CKbn = shz6ShuFhyo52.NFhyo5_2Kingaku25CKbn
        shz8perFhyo52.NFhyo5_2Kingaku23D = shz6ShuFhyo52.NFhyo5_2Kingaku25D
        ' Old group 26 is skipped, raising the offset to three: new 24 reads old 27, and so on
        ' through new 26 from old 29.
        shz8perFhyo52.NFhyo5_2Kingaku24A = shz6ShuFhyo52.NFhyo5_2Kingaku27A
        shz8perFhyo52.NFhyo5_2Kingaku24AKbn = shz6ShuFhyo52.NFhyo5_2Kingaku27AKbn
        shz8perFhyo52.NFhyo5_2Kingaku24B = shz6ShuFhyo52.NFhyo5_2Kingaku27B
        shz8perFhyo52.NFhyo5_2Kingaku24BKbn = shz6ShuFhyo52.NFhyo5_2Kingaku27BKbn
        shz8perFhyo52.NFhyo5_2Kingaku24C = shz6ShuFhyo52.NFhyo5_2Kingaku27C
        shz8perFhyo52.NFhyo5_2Kingaku24CKbn = shz6ShuFhyo52.NFhyo5_2Kingaku27CKbn
        shz8perFhyo52.NFhyo5_2Kingaku24D = shz6ShuFhyo52.NFhyo5_2Kingaku27D
        shz8perFhyo52.NFhyo5_2Kingaku25A = shz6ShuFhyo52.NFhyo5_2Kingaku28A
        shz8perFhyo52.NFhyo5_2Kingaku25AKbn = shz6ShuFhyo52.NFhyo5_2Kingaku28AKbn
        shz8perFhyo52.NFhyo5_2Kingaku25B = shz6ShuFhyo52.NFhyo5_2Kingaku28B
        shz8perFhyo52.NFhyo5_2Kingaku25BKbn = shz6ShuFhyo52.NFhyo5_2Kingaku28BKbn
        shz8perFhyo52.NFhyo5_2Kingaku25C = shz6ShuFhyo52.NFhyo5_2Kingaku28C
        shz8perFhyo52.NFhyo5_2Kingaku25CKbn = shz6ShuFhyo52.NFhyo5_2Kingaku28CKbn
        shz8perFhyo52.NFhyo5_2Kingaku25D = shz6ShuFhyo52.NFhyo5_2Kingaku28D
        shz8perFhyo52.NFhyo5_2Kingaku26A = shz6ShuFhyo52.NFhyo5_2Kingaku29A
        shz8perFhyo52.NFhyo5_2Kingaku26AKbn = shz6ShuFhyo52.NFhyo5_2Kingaku29AKbn
        shz8perFhyo52.NFhyo5_2Kingaku26B = shz6ShuFhyo52.NFhyo5_2Kingaku29B
        shz8perFhyo52.NFhyo5_2Kingaku26BKbn = shz6ShuFhyo52.NFhyo5_2Kingaku29BKbn
        shz8perFhyo52.NFhyo5_2Kingaku26C = shz6ShuFhyo52.NFhyo5_2Kingaku29C
        shz8perFhyo52.NFhyo5_2Kingaku26CKbn = shz6ShuFhyo52.NFhyo5_2Kingaku29CKbn
        shz8perFhyo52.NFhyo5_2Kingaku26D = shz6ShuFhyo52.NFhyo5_2Kingaku29D
        ' Old group 30 is skipped, giving an offset of four: new 27 and 28 read old 31 and 32.
        shz8perFhyo52.NFhyo5_2Kingaku27A = shz6ShuFhyo52.NFhyo5_2Kingaku31A
        shz8perFhyo52.NFhyo5_2Kingaku27AKbn = shz6ShuFhyo52.NFhyo5_2Kingaku31AKbn
        shz8perFhyo52.NFhyo5_2Kingaku27B = shz6ShuFhyo52.NFhyo5_2Kingaku31B
        shz8perFhyo52.NFhyo5_2Kingaku27BKbn = shz6ShuFhyo52.NFhyo5_2Kingaku31BKbn
        shz8perFhyo52.NFhyo5_2Kingaku27C = shz6ShuFhyo52.NFhyo5_2Kingaku31C
        shz8perFhyo52.NFhyo5_2Kingaku27CKbn = shz6ShuFhyo52.NFhyo5_2Kingaku31CKbn
        shz8perFhyo52.NFhyo5_2Kingaku27D = shz6ShuFhyo52.NFhyo5_2Kingaku31D
        shz8perFhyo52.NFhyo5_2Kingaku28A = shz6ShuFhyo52.NFhyo5_2Kingaku32A
        shz8perFhyo52.NFhyo5_2Kingaku28AKbn = shz6ShuFhyo52.NFhyo5_2Kingaku32AKbn
        shz8perFhyo52.NFhyo5_2Kingaku28B = shz6ShuFhyo52.NFhyo5_2Kingaku32B
        shz8perFhyo52.NFhyo5_2Kingaku28BKbn = shz6ShuFhyo52.NFhyo5_2Kingaku32BKbn
        shz8perFhyo52.NFhyo5_2Kingaku28C = shz6ShuFhyo52.NFhyo5_2Kingaku32C
        shz8perFhyo52.NFhyo5_2Kingaku28CKbn = shz6ShuFhyo52.NFhyo5_2Kingaku32CKbn
        shz8perFhyo52.NFhyo5_2Kingaku28D = shz6ShuFhyo52.NFhyo5_2Kingaku32D
        ' Old group 33 is skipped, giving an offset of five. The last copied group, new 29, reads
        ' old 34, and no old column numbered above 34 is read by this method.
        shz8perFhyo52.NFhyo5_2Kingaku29A = shz6ShuFhyo52.NFhyo5_2Kingaku34A
        shz8perFhyo52.NFhyo5_2Kingaku29AKbn = shz6ShuFhyo52.NFhyo5_2Kingaku34AKbn
        shz8perFhyo52.NFhyo5_2Kingaku29B = shz6ShuFhyo52.NFhyo5_2Kingaku34B
        shz8perFhyo52.NFhyo5_2Kingaku29BKbn = shz6ShuFhyo52.NFhyo5_2Kingaku34BKbn
        shz8perFhyo52.NFhyo5_2Kingaku29C = shz6ShuFhyo52.NFhyo5_2Kingaku34C
        shz8perFhyo52.NFhyo5_2Kingaku29CKbn = shz6ShuFhyo52.NFhyo5_2Kingaku34CKbn
        shz8perFhyo52.NFhyo5_2Kingaku29D = shz6ShuFhyo52.NFhyo5_2Kingaku34D

        '-å³ä¸
        '-30A
        shz8perFhyo52.SetFhyo5_2Keisanshiki30ANull()
        ' New group 30 has no source column. Its Keisanshiki and Kingaku columns are set to DBNull
        ' through the generated SetNull methods, and the paired Kbn flags are written as False.
        ' Unlike the copied columns, these names carry no N prefix.
        shz8perFhyo52.Fhyo5_2Keisanshiki30AKbn = False
        ' The amount is nulled rather than zeroed, so a reader can tell it is empty. The Kbn flag
        ' gets an explicit False rather than a null, so it always holds a value after this method.
        shz8perFhyo52.SetFhyo5_2Kingaku30ANull()
        shz8perFhyo52.Fhyo5_2Kingaku30AKbn = False
        '-30B
        shz8perFhyo52.SetFhyo5_2Keisanshiki30BNull()
        ' 30B repeats the four steps of 30A. Any value already in the target's 30B columns is
        ' replaced, since this method never creates the row and only overwrites it.
        shz8perFhyo52.Fhyo5_2Keisanshiki30BKbn = False
        shz8perFhyo52.SetFhyo5_2Kingaku30BNull()
        shz8perFhyo52.Fhyo5_2Kingaku30BKbn = False
        '-30C
        shz8perFhyo52.SetFhyo5_2Keisanshiki30CNull()
        ' 30C uses the same clearing pattern. The order of the Null and flag writes is free,
        ' because each statement touches a different column.
        shz8perFhyo52.Fhyo5_2Keisanshiki30CKbn = False
        shz8perFhyo52.SetFhyo5_2Kingaku30CNull()
        shz8perFhyo52.Fhyo5_2Kingaku30CKbn = False
        '-30D
        shz8perFhyo52.SetFhyo5_2Keisanshiki30DNull()
        ' Unlike the D columns of the copied groups, 30D has Kbn flags for both Keisanshiki and
        ' Kingaku, and they are cleared the same way as those for A to C.
        shz8perFhyo52.Fhyo5_2Keisanshiki30DKbn = False
        shz8perFhyo52.SetFhyo5_2Kingaku30DNull()
        shz8perFhyo52.Fhyo5_2Kingaku30DKbn = False

    End Sub

#End Region

#End Region


#End Region

End Class
