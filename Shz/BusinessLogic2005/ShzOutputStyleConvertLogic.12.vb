Option Explicit On 
Option Strict On

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.DataAccess2005
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.DataAccess.CustomExceptions.DataAccess
Partial Public Class ShzOutputStyleConvertLogic
    Inherits BusinessLogicBase

#Region "変換用 個人別5の2 → 法人用5の2"


    ''' <summary>
    ''' 変換用 個人別5の2表(個人用) → 法人用5の2表(法人用)へのデータコピー
    ''' </summary>
    ''' <remarks>
    ''' ※ 暫定処理部分 ※
    ''' ・本来、個人別5の2表(個人用) → 法人別5の2表(個人用) → 法人別5の2表(法人用)
    '''    となるべきであるが、2段変換を行わないため、個人別5の2表(個人用) → 法人別5の2表(法人用)の
    '''    直接変換を行う
    ''' </remarks>
    Private Sub Set6ShuFuhyo52DataFrom8PerFuhyo52()
        ' Only the first row of the source table is read. Any further rows are ignored, and an
        ' empty table makes this indexer throw before anything is written.
        Dim second As Shz8perFhyo5_2KaniData.T_Shz8perFhyo5_2KaniRow = _
                Me.dataResultDs.Shz8perFhyo52Kani.T_Shz8perFhyo5_2Kani(0)
        ' The target must already hold a row at index 0. This method fills that existing row and
        ' never adds one, so an empty target table throws here.
        Dim second6Shu As Shz6ShuFhyo5_2KaniData.T_Shz6ShuFhyo5_2KaniRow = _
                Me.dataResultDs.Shz6ShuFhyo52Kani.T_Shz6ShuFhyo5_2Kani(0)
        ' Every schedule field handled below is either overwritten from the source or cleared.
        ' Running the conversion twice therefore gives the same result, and no earlier value
        ' survives in these fields.
        With second6Shu
            ' The identifiers are copied so the target row carries the same keys as the source row
            ' it was filled from.
            .NJimushoID = second.NJimushoID
            .NNaibuID = second.NNaibuID
            ' Rows 1 to 11 keep their numbers, so each source column lands in the same target
            ' column. For example, source Kingaku5C goes to target Kingaku5C. After that the
            ' target gains rows that the source lacks, and the offset grows: rows 12 to 17 move up
            ' by one, 18 to 23 by two, 24 to 26 by three, 27 and 28 by four, and 29 by five. Any
            ' change to either layout must keep this table consistent, or amounts will land in the
            ' wrong rows.
            .NFhyo5_2Kingaku1A = second.NFhyo5_2Kingaku1A
            ' Row 1 carries a flag beside each of its A, B and C amounts, but none beside D. Each
            ' flag is copied with its amount so the two stay paired in the target.
            .NFhyo5_2Kingaku1AKbn = second.NFhyo5_2Kingaku1AKbn
            .NFhyo5_2Kingaku1B = second.NFhyo5_2Kingaku1B
            .NFhyo5_2Kingaku1BKbn = second.NFhyo5_2Kingaku1BKbn
            .NFhyo5_2Kingaku1C = second.NFhyo5_2Kingaku1C
            .NFhyo5_2Kingaku1CKbn = second.NFhyo5_2Kingaku1CKbn
            .NFhyo5_2Kingaku1D = second.NFhyo5_2Kingaku1D
            ' Rows 2 through 5 are plain amount rows: only the four columns A to D are copied, and
            ' there are no flags to carry.
            .NFhyo5_2Kingaku2A = second.NFhyo5_2Kingaku2A
            .NFhyo5_2Kingaku2B = second.NFhyo5_2Kingaku2B
            .NFhyo5_2Kingaku2C = second.NFhyo5_2Kingaku2C
            .NFhyo5_2Kingaku2D = second.NFhyo5_2Kingaku2D
            .NFhyo5_2Kingaku3A = second.NFhyo5_2Kingaku3A
            .NFhyo5_2Kingaku3B = second.NFhyo5_2Kingaku3B
            .NFhyo5_2Kingaku3C = second.NFhyo5_2Kingaku3C
            .NFhyo5_2Kingaku3D = second.NFhyo5_2Kingaku3D
            .NFhyo5_2Kingaku4A = second.NFhyo5_2Kingaku4A
            .NFhyo5_2Kingaku4B = second.NFhyo5_2Kingaku4B
            .NFhyo5_2Kingaku4C = second.NFhyo5_2Kingaku4C
            .NFhyo5_2Kingaku4D = second.NFhyo5_2Kingaku4D
            .NFhyo5_2Kingaku5A = second.NFhyo5_2Kingaku5A
            .NFhyo5_2Kingaku5B = second.NFhyo5_2Kingaku5B
            .NFhyo5_2Kingaku5C = second.NFhyo5_2Kingaku5C
            .NFhyo5_2Kingaku5D = second.NFhyo5_2Kingaku5D
            ' Row 6 follows the same shape as row 1: an amount in each of A to D, plus a flag for
            ' A, B and C.
            .NFhyo5_2Kingaku6A = second.NFhyo5_2Kingaku6A
            .NFhyo5_2Kingaku6AKbn = second.NFhyo5_2Kingaku6AKbn
            .NFhyo5_2Kingaku6B = second.NFhyo5_2Kingaku6B
            .NFhyo5_2Kingaku6BKbn = second.NFhyo5_2Kingaku6BKbn
            .NFhyo5_2Kingaku6C = second.NFhyo5_2Kingaku6C
            .NFhyo5_2Kingaku6CKbn = second.NFhyo5_2Kingaku6CKbn
            .NFhyo5_2Kingaku6D = second.NFhyo5_2Kingaku6D
            ' Rows 7 through 11 have no flags on A to C. Instead, column D also carries a ratio
            ' value and that ratio's own flag, and both are copied along with the D amount.
            .NFhyo5_2Kingaku7A = second.NFhyo5_2Kingaku7A
            .NFhyo5_2Kingaku7B = second.NFhyo5_2Kingaku7B
            .NFhyo5_2Kingaku7C = second.NFhyo5_2Kingaku7C
            .NFhyo5_2Kingaku7D = second.NFhyo5_2Kingaku7D
            .NFhyo5_2Kingaku7DWariai = second.NFhyo5_2Kingaku7DWariai
            .NFhyo5_2Kingaku7DWariaiKbn = second.NFhyo5_2Kingaku7DWariaiKbn
            .NFhyo5_2Kingaku8A = second.NFhyo5_2Kingaku8A
            .NFhyo5_2Kingaku8B = second.NFhyo5_2Kingaku8B
            .NFhyo5_2Kingaku8C = second.NFhyo5_2Kingaku8C
            .NFhyo5_2Kingaku8D = second.NFhyo5_2Kingaku8D
            .NFhyo5_2Kingaku8DWariai = second.NFhyo5_2Kingaku8DWariai
            .NFhyo5_2Kingaku8DWariaiKbn = second.NFhyo5_2Kingaku8DWariaiKbn
            .NFhyo5_2Kingaku9A = second.NFhyo5_2Kingaku9A
            .NFhyo5_2Kingaku9B = second.NFhyo5_2Kingaku9B
            .NFhyo5_2Kingaku9C = second.NFhyo5_2Kingaku9C
            .NFhyo5_2Kingaku9D = second.NFhyo5_2Kingaku9D
            .NFhyo5_2Kingaku9DWariai = second.NFhyo5_2Kingaku9DWariai
            .NFhyo5_2Kingaku9DWariaiKbn = second.NFhyo5_2Kingaku9DWariaiKbn
            .NFhyo5_2Kingaku10A = second.NFhyo5_2Kingaku10A
            .NFhyo5_2Kingaku10B = second.NFhyo5_2Kingaku10B
            .NFhyo5_2Kingaku10C = second.NFhyo5_2Kingaku10C
            .NFhyo5_2Kingaku10D = second.NFhyo5_2Kingaku10D
            .NFhyo5_2Kingaku10DWariai = second.NFhyo5_2Kingaku10DWariai
            .NFhyo5_2Kingaku10DWariaiKbn = second.NFhyo5_2Kingaku10DWariaiKbn
            .NFhyo5_2Kingaku11A = second.NFhyo5_2Kingaku11A
            .NFhyo5_2Kingaku11B = second.NFhyo5_2Kingaku11B
            .NFhyo5_2Kingaku11C = second.NFhyo5_2Kingaku11C
            .NFhyo5_2Kingaku11D = second.NFhyo5_2Kingaku11D
            .NFhyo5_2Kingaku11DWariai = second.NFhyo5_2Kingaku11DWariai
            .NFhyo5_2Kingaku11DWariaiKbn = second.NFhyo5_2Kingaku11DWariaiKbn
            ' Target row 12 has no counterpart in the source, so it is blanked instead of copied.
            ' All four amounts and the D ratio are set to null, and the ratio flag is set to
            ' False. From here on, target row numbers run ahead of source row numbers.
            .SetFhyo5_2Kingaku12ANull()
            .SetFhyo5_2Kingaku12BNull()
            .SetFhyo5_2Kingaku12CNull()
            .SetFhyo5_2Kingaku12DNull()
            .SetFhyo5_2Kingaku12DWariaiNull()
            .Fhyo5_2Kingaku12DWariaiKbn = False
            ' Source row 12 fills target row 13, the first shifted row (offset one). Only the four
            ' amounts are carried for this row; no flag is copied into target row 13.
            .NFhyo5_2Kingaku13A = second.NFhyo5_2Kingaku12A
            .NFhyo5_2Kingaku13B = second.NFhyo5_2Kingaku12B
            .NFhyo5_2Kingaku13C = second.NFhyo5_2Kingaku12C
            .NFhyo5_2Kingaku13D = second.NFhyo5_2Kingaku12D
            ' The offset of one continues from source row 13 up to source row 17, which fills
            ' target rows 14 to 18. Each of these rows copies A to D plus the flags for A, B and
            ' C. For example, source Kingaku15B and its flag go to target Kingaku16B and its flag.
            .NFhyo5_2Kingaku14A = second.NFhyo5_2Kingaku13A
            .NFhyo5_2Kingaku14AKbn = second.NFhyo5_2Kingaku13AKbn
            .NFhyo5_2Kingaku14B = second.NFhyo5_2Kingaku13B
            .NFhyo5_2Kingaku14BKbn = second.NFhyo5_2Kingaku13BKbn
            .NFhyo5_2Kingaku14C = second.NFhyo5_2Kingaku13C
            .NFhyo5_2Kingaku14CKbn = second.NFhyo5_2Kingaku13CKbn
            .NFhyo5_2Kingaku14D = second.NFhyo5_2Kingaku13D
            .NFhyo5_2Kingaku15A = second.NFhyo5_2Kingaku14A
            .NFhyo5_2Kingaku15AKbn = second.NFhyo5_2Kingaku14AKbn
            .NFhyo5_2Kingaku15B = second.NFhyo5_2Kingaku14B
            .NFhyo5_2Kingaku15BKbn = second.NFhyo5_2Kingaku14BKbn
            .NFhyo5_2Kingaku15C = second.NFhyo5_2Kingaku14C
            .NFhyo5_2Kingaku15CKbn = second.NFhyo5_2Kingaku14CKbn
            .NFhyo5_2Kingaku15D = second.NFhyo5_2Kingaku14D
            .NFhyo5_2Kingaku16A = second.NFhyo5_2Kingaku15A
            .NFhyo5_2Kingaku16AKbn = second.NFhyo5_2Kingaku15AKbn
            .NFhyo5_2Kingaku16B = second.NFhyo5_2Kingaku15B
            .NFhyo5_2Kingaku16BKbn = second.NFhyo5_2Kingaku15BKbn
            .NFhyo5_2Kingaku16C = second.NFhyo5_2Kingaku15C
            .NFhyo5_2Kingaku16CKbn = second.NFhyo5_2Kingaku15CKbn
            .NFhyo5_2Kingaku16D = second.NFhyo5_2Kingaku15D
            .NFhyo5_2Kingaku17A = second.NFhyo5_2Kingaku16A
            .NFhyo5_2Kingaku17AKbn = second.NFhyo5_2Kingaku16AKbn
            .NFhyo5_2Kingaku17B = second.NFhyo5_2Kingaku16B
            .NFhyo5_2Kingaku17BKbn = second.NFhyo5_2Kingaku16BKbn
            .NFhyo5_2Kingaku17C = second.NFhyo5_2Kingaku16C
            .NFhyo5_2Kingaku17CKbn = second.NFhyo5_2Kingaku16CKbn
            .NFhyo5_2Kingaku17D = second.NFhyo5_2Kingaku16D
            .NFhyo5_2Kingaku18A = second.NFhyo5_2Kingaku17A
            .NFhyo5_2Kingaku18AKbn = second.NFhyo5_2Kingaku17AKbn
            .NFhyo5_2Kingaku18B = second.NFhyo5_2Kingaku17B
            .NFhyo5_2Kingaku18BKbn = second.NFhyo5_2Kingaku17BKbn
            .NFhyo5_2Kingaku18C = second.NFhyo5_2Kingaku17C
            .NFhyo5_2Kingaku18CKbn = second.NFhyo5_2Kingaku17CKbn
            .NFhyo5_2Kingaku18D = second.NFhyo5_2Kingaku17D
            ' Target row 19 has no source row, so it is cleared. The A, B and C amounts become
            ' null and their flags become False; D is nulled and has no flag. After this gap the
            ' offset grows to two.
            .SetFhyo5_2Kingaku19ANull()
            .Fhyo5_2Kingaku19AKbn = False
            .SetFhyo5_2Kingaku19BNull()
            .Fhyo5_2Kingaku19BKbn = False
            .SetFhyo5_2Kingaku19CNull()
            .Fhyo5_2Kingaku19CKbn = False
            .SetFhyo5_2Kingaku19DNull()
            ' Source row 18 fills target row 20 (offset two), with the same amount-and-flag layout
            ' as the rows before it.
            .NFhyo5_2Kingaku20A = second.NFhyo5_2Kingaku18A
            .NFhyo5_2Kingaku20AKbn = second.NFhyo5_2Kingaku18AKbn
            .NFhyo5_2Kingaku20B = second.NFhyo5_2Kingaku18B
            .NFhyo5_2Kingaku20BKbn = second.NFhyo5_2Kingaku18BKbn
            .NFhyo5_2Kingaku20C = second.NFhyo5_2Kingaku18C
            .NFhyo5_2Kingaku20CKbn = second.NFhyo5_2Kingaku18CKbn
            .NFhyo5_2Kingaku20D = second.NFhyo5_2Kingaku18D
            ' Source row 19 carries an extra Minashi value in each of its four columns. Each
            ' Minashi value is copied to the matching Minashi column of target row 21, next to the
            ' amount. Columns A to C also copy a flag; D has a Minashi value but no flag.
            .NFhyo5_2Kingaku21AMinashi = second.NFhyo5_2Kingaku19AMinashi
            .NFhyo5_2Kingaku21A = second.NFhyo5_2Kingaku19A
            .NFhyo5_2Kingaku21AKbn = second.NFhyo5_2Kingaku19AKbn
            .NFhyo5_2Kingaku21BMinashi = second.NFhyo5_2Kingaku19BMinashi
            .NFhyo5_2Kingaku21B = second.NFhyo5_2Kingaku19B
            .NFhyo5_2Kingaku21BKbn = second.NFhyo5_2Kingaku19BKbn
            .NFhyo5_2Kingaku21CMinashi = second.NFhyo5_2Kingaku19CMinashi
            .NFhyo5_2Kingaku21C = second.NFhyo5_2Kingaku19C
            .NFhyo5_2Kingaku21CKbn = second.NFhyo5_2Kingaku19CKbn
            .NFhyo5_2Kingaku21DMinashi = second.NFhyo5_2Kingaku19DMinashi
            .NFhyo5_2Kingaku21D = second.NFhyo5_2Kingaku19D
            ' Source rows 20 to 23 fill target rows 22 to 25, still at offset two. Each row copies
            ' four amounts plus flags for A, B and C. For example, source Kingaku23D goes to
            ' target Kingaku25D.
            .NFhyo5_2Kingaku22A = second.NFhyo5_2Kingaku20A
            .NFhyo5_2Kingaku22AKbn = second.NFhyo5_2Kingaku20AKbn
            .NFhyo5_2Kingaku22B = second.NFhyo5_2Kingaku20B
            .NFhyo5_2Kingaku22BKbn = second.NFhyo5_2Kingaku20BKbn
            .NFhyo5_2Kingaku22C = second.NFhyo5_2Kingaku20C
            .NFhyo5_2Kingaku22CKbn = second.NFhyo5_2Kingaku20CKbn
            .NFhyo5_2Kingaku22D = second.NFhyo5_2Kingaku20D
            .NFhyo5_2Kingaku23A = second.NFhyo5_2Kingaku21A
            .NFhyo5_2Kingaku23AKbn = second.NFhyo5_2Kingaku21AKbn
            .NFhyo5_2Kingaku23B = second.NFhyo5_2Kingaku21B
            .NFhyo5_2Kingaku23BKbn = second.NFhyo5_2Kingaku21BKbn
            .NFhyo5_2Kingaku23C = second.NFhyo5_2Kingaku21C
            .NFhyo5_2Kingaku23CKbn = second.NFhyo5_2Kingaku21CKbn
            .NFhyo5_2Kingaku23D = second.NFhyo5_2Kingaku21D
            .NFhyo5_2Kingaku24A = second.NFhyo5_2Kingaku22A
            .NFhyo5_2Kingaku24AKbn = second.NFhyo5_2Kingaku22AKbn
            .NFhyo5_2Kingaku24B = second.NFhyo5_2Kingaku22B
            .NFhyo5_2Kingaku24BKbn = second.NFhyo5_2Kingaku22BKbn
            .NFhyo5_2Kingaku24C = second.NFhyo5_2Kingaku22C
            .NFhyo5_2Kingaku24CKbn = second.NFhyo5_2Kingaku22CKbn
            .NFhyo5_2Kingaku24D = second.NFhyo5_2Kingaku22D
            .NFhyo5_2Kingaku25A = second.NFhyo5_2Kingaku23A
            .NFhyo5_2Kingaku25AKbn = second.NFhyo5_2Kingaku23AKbn
            .NFhyo5_2Kingaku25B = second.NFhyo5_2Kingaku23B
            .NFhyo5_2Kingaku25BKbn = second.NFhyo5_2Kingaku23BKbn
            .NFhyo5_2Kingaku25C = second.NFhyo5_2Kingaku23C
            .NFhyo5_2Kingaku25CKbn = second.NFhyo5_2Kingaku23CKbn
            .NFhyo5_2Kingaku25D = second.NFhyo5_2Kingaku23D
            ' Target row 26 is another row with no source data, so it is cleared the same way as
            ' row 19. This raises the offset to three.
            .SetFhyo5_2Kingaku26ANull()
            .Fhyo5_2Kingaku26AKbn = False
            .SetFhyo5_2Kingaku26BNull()
            .Fhyo5_2Kingaku26BKbn = False
            .SetFhyo5_2Kingaku26CNull()
            .Fhyo5_2Kingaku26CKbn = False
            .SetFhyo5_2Kingaku26DNull()
            ' Source rows 24 to 26 fill target rows 27 to 29 at offset three. The column and flag
            ' layout is unchanged.
            .NFhyo5_2Kingaku27A = second.NFhyo5_2Kingaku24A
            .NFhyo5_2Kingaku27AKbn = second.NFhyo5_2Kingaku24AKbn
            .NFhyo5_2Kingaku27B = second.NFhyo5_2Kingaku24B
            .NFhyo5_2Kingaku27BKbn = second.NFhyo5_2Kingaku24BKbn
            .NFhyo5_2Kingaku27C = second.NFhyo5_2Kingaku24C
            .NFhyo5_2Kingaku27CKbn = second.NFhyo5_2Kingaku24CKbn
            .NFhyo5_2Kingaku27D = second.NFhyo5_2Kingaku24D
            .NFhyo5_2Kingaku28A = second.NFhyo5_2Kingaku25A
            .NFhyo5_2Kingaku28AKbn = second.NFhyo5_2Kingaku25AKbn
            .NFhyo5_2Kingaku28B = second.NFhyo5_2Kingaku25B
            .NFhyo5_2Kingaku28BKbn = second.NFhyo5_2Kingaku25BKbn
            .NFhyo5_2Kingaku28C = second.NFhyo5_2Kingaku25C
            .NFhyo5_2Kingaku28CKbn = second.NFhyo5_2Kingaku25CKbn
            .NFhyo5_2Kingaku28D = second.NFhyo5_2Kingaku25D
            .NFhyo5_2Kingaku29A = second.NFhyo5_2Kingaku26A
            .NFhyo5_2Kingaku29AKbn = second.NFhyo5_2Kingaku26AKbn
            .NFhyo5_2Kingaku29B = second.NFhyo5_2Kingaku26B
            .NFhyo5_2Kingaku29BKbn = second.NFhyo5_2Kingaku26BKbn
            .NFhyo5_2Kingaku29C = second.NFhyo5_2Kingaku26C
            .NFhyo5_2Kingaku29CKbn = second.NFhyo5_2Kingaku26CKbn
            .NFhyo5_2Kingaku29D = second.NFhyo5_2Kingaku26D
            ' Target row 30 is cleared, with A to C flags set to False and D set to null. The
            ' offset now becomes four.
            .SetFhyo5_2Kingaku30ANull()
            .Fhyo5_2Kingaku30AKbn = False
            .SetFhyo5_2Kingaku30BNull()
            .Fhyo5_2Kingaku30BKbn = False
            .SetFhyo5_2Kingaku30CNull()
            .Fhyo5_2Kingaku30CKbn = False
            .SetFhyo5_2Kingaku30DNull()
            ' Source rows 27 and 28 fill target rows 31 and 32 at offset four.
            .NFhyo5_2Kingaku31A = second.NFhyo5_2Kingaku27A
            .NFhyo5_2Kingaku31AKbn = second.NFhyo5_2Kingaku27AKbn
            .NFhyo5_2Kingaku31B = second.NFhyo5_2Kingaku27B
            .NFhyo5_2Kingaku31BKbn = second.NFhyo5_2Kingaku27BKbn
            .NFhyo5_2Kingaku31C = second.NFhyo5_2Kingaku27C
            .NFhyo5_2Kingaku31CKbn = second.NFhyo5_2Kingaku27CKbn
            .NFhyo5_2Kingaku31D = second.NFhyo5_2Kingaku27D
            .NFhyo5_2Kingaku32A = second.NFhyo5_2Kingaku28A
            .NFhyo5_2Kingaku32AKbn = second.NFhyo5_2Kingaku28AKbn
            .NFhyo5_2Kingaku32B = second.NFhyo5_2Kingaku28B
            .NFhyo5_2Kingaku32BKbn = second.NFhyo5_2Kingaku28BKbn
            .NFhyo5_2Kingaku32C = second.NFhyo5_2Kingaku28C
            .NFhyo5_2Kingaku32CKbn = second.NFhyo5_2Kingaku28CKbn
            .NFhyo5_2Kingaku32D = second.NFhyo5_2Kingaku28D
            ' Target row 33 is cleared, which raises the offset to five.
            .SetFhyo5_2Kingaku33ANull()
            .Fhyo5_2Kingaku33AKbn = False
            .SetFhyo5_2Kingaku33BNull()
            .Fhyo5_2Kingaku33BKbn = False
            .SetFhyo5_2Kingaku33CNull()
            .Fhyo5_2Kingaku33CKbn = False
            .SetFhyo5_2Kingaku33DNull()
            ' Source row 29 fills target row 34. This is the highest source row the method reads,
            ' so no source row numbered above 29 affects the target.
            .NFhyo5_2Kingaku34A = second.NFhyo5_2Kingaku29A
            .NFhyo5_2Kingaku34AKbn = second.NFhyo5_2Kingaku29AKbn
            .NFhyo5_2Kingaku34B = second.NFhyo5_2Kingaku29B
            .NFhyo5_2Kingaku34BKbn = second.NFhyo5_2Kingaku29BKbn
            .NFhyo5_2Kingaku34C = second.NFhyo5_2Kingaku29C
            .NFhyo5_2Kingaku34CKbn = second.NFhyo5_2Kingaku29CKbn
            .NFhyo5_2Kingaku34D = second.NFhyo5_2Kingaku29D
            ' Target rows 35 and 36 have no source rows at all. Both are cleared, so values left
            ' by an earlier fill of the target do not remain.
            .SetFhyo5_2Kingaku35ANull()
            .Fhyo5_2Kingaku35AKbn = False
            .SetFhyo5_2Kingaku35BNull()
            .Fhyo5_2Kingaku35BKbn = False
            .SetFhyo5_2Kingaku35CNull()
            .Fhyo5_2Kingaku35CKbn = False
            .SetFhyo5_2Kingaku35DNull()
            .SetFhyo5_2Kingaku36ANull()
            .Fhyo5_2Kingaku36AKbn = False
            .SetFhyo5_2Kingaku36BNull()
            .Fhyo5_2Kingaku36BKbn = False
            .SetFhyo5_2Kingaku36CNull()
            .Fhyo5_2Kingaku36CKbn = False
            .SetFhyo5_2Kingaku36DNull()
            ' Row 37 holds a Keisanshiki value next to the amount in each column, and each value
            ' has its own flag. All eight values are set to null and all eight flags to False. The
            ' D column of this row has flags, unlike the other cleared rows, so those flags must
            ' be reset here as well.
            .SetFhyo5_2Keisanshiki37ANull()
            .Fhyo5_2Keisanshiki37AKbn = False
            .SetFhyo5_2Kingaku37ANull()
            .Fhyo5_2Kingaku37AKbn = False
            .SetFhyo5_2Keisanshiki37BNull()
            .Fhyo5_2Keisanshiki37BKbn = False
            .SetFhyo5_2Kingaku37BNull()
            .Fhyo5_2Kingaku37BKbn = False
            .SetFhyo5_2Keisanshiki37CNull()
            .Fhyo5_2Keisanshiki37CKbn = False
            .SetFhyo5_2Kingaku37CNull()
            .Fhyo5_2Kingaku37CKbn = False
            .SetFhyo5_2Keisanshiki37DNull()
            .Fhyo5_2Keisanshiki37DKbn = False
            ' This is the last field cleared. Once the With block ends, the existing target row
            ' holds the converted data and nothing is returned; the results are read from
            ' dataResultDs.
            .SetFhyo5_2Kingaku37DNull()
            .Fhyo5_2Kingaku37DKbn = False
        End With
    End Sub


#End Region


End Class
