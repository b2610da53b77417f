Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzOutputStyleConvertLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' Copies the first-row values of one table-2 form into the target form's row. From entry 8
    ''' onward, each target entry takes the next-higher source entry, so target N reads source N+1.
    ''' Each source X column lands in the target D column.
    ''' </summary>
    Private Sub SetV272Fhyo2_2IppanDataFrom10PerFhyo2_2Ippan()
        ' Only the first row of each table is used. An empty source or target table makes the
        ' (0) index throw before anything is copied.
        Dim fromRow As Shz10PerFhyo2_2IppanData.T_Shz10PerFhyo2_2IppanRow = dataResultDs.Shz10PerFhyo2_2Ippan.T_Shz10PerFhyo2_2Ippan(0)
        ' The target row is updated in place, so any column not assigned below keeps the value
        ' it already had.
        With dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0)
            '則第二号様式2表
            .NJimushoID = fromRow.NJimushoID
            ' Both ID columns are copied unchanged, so the target row carries the same identifiers
            ' as the source row.
            .NNaibuID = fromRow.NNaibuID

            ' Entries 1 through 7 keep their numbers. For entry 1, each of A, B and C is copied
            ' together with its Kbn column.
            .NFhyo2_2Kingaku1A = fromRow.NFhyo2_2Kingaku1A
            .NFhyo2_2Kingaku1AKbn = fromRow.NFhyo2_2Kingaku1AKbn
            .NFhyo2_2Kingaku1B = fromRow.NFhyo2_2Kingaku1B
            .NFhyo2_2Kingaku1BKbn = fromRow.NFhyo2_2Kingaku1BKbn
            .NFhyo2_2Kingaku1C = fromRow.NFhyo2_2Kingaku1C
            .NFhyo2_2Kingaku1CKbn = fromRow.NFhyo2_2Kingaku1CKbn
            ' The source supplies an X column here rather than a D. Its value fills the target D,
            ' and every D assigned in this method is filled this way.
            .NFhyo2_2Kingaku1D = fromRow.NFhyo2_2Kingaku1X
            ' Target entries 2, 3, 5 and 6 only have their D column cleared. Source entries 2, 3,
            ' 5 and 6 are not read at all.
            .SetFhyo2_2Kingaku2DNull()
            .SetFhyo2_2Kingaku3DNull()

            ' Entries 4 and 7 copy only D, taken from the source X. None of their A, B, C or Kbn
            ' columns are assigned.
            .NFhyo2_2Kingaku4D = fromRow.NFhyo2_2Kingaku4X
            .SetFhyo2_2Kingaku5DNull()
            .SetFhyo2_2Kingaku6DNull()
            .NFhyo2_2Kingaku7D = fromRow.NFhyo2_2Kingaku7X

            ' The rate and its Kbn pass through unchanged between entry 7 and the renumbered block
            ' that follows.
            .NKazeiUriageRate = fromRow.NKazeiUriageRate
            .NKazeiUriageRateKbn = fromRow.NKazeiUriageRateKbn

            ' The numbering shifts by one from here: target 8 is filled from source 9, and source
            ' entry 8 is never read. For example, target 8D receives source 9X.
            .NFhyo2_2Kingaku8A = fromRow.NFhyo2_2Kingaku9A
            .NFhyo2_2Kingaku8AKbn = fromRow.NFhyo2_2Kingaku9AKbn
            .NFhyo2_2Kingaku8B = fromRow.NFhyo2_2Kingaku9B
            .NFhyo2_2Kingaku8BKbn = fromRow.NFhyo2_2Kingaku9BKbn
            .NFhyo2_2Kingaku8C = fromRow.NFhyo2_2Kingaku9C
            .NFhyo2_2Kingaku8CKbn = fromRow.NFhyo2_2Kingaku9CKbn
            .NFhyo2_2Kingaku8D = fromRow.NFhyo2_2Kingaku9X

            ' Target 9 takes source 10, using the same pairing of A, B and C with their Kbn
            ' columns as target 8.
            .NFhyo2_2Kingaku9A = fromRow.NFhyo2_2Kingaku10A
            .NFhyo2_2Kingaku9AKbn = fromRow.NFhyo2_2Kingaku10AKbn
            .NFhyo2_2Kingaku9B = fromRow.NFhyo2_2Kingaku10B
            .NFhyo2_2Kingaku9BKbn = fromRow.NFhyo2_2Kingaku10BKbn
            .NFhyo2_2Kingaku9C = fromRow.NFhyo2_2Kingaku10C
            .NFhyo2_2Kingaku9CKbn = fromRow.NFhyo2_2Kingaku10CKbn
            .NFhyo2_2Kingaku9D = fromRow.NFhyo2_2Kingaku10X

            ' Target 10 gets only C and D, from source 11C and 11X. No Kbn is assigned for target
            ' 10C, and source 11A and 11B are not read.
            .NFhyo2_2Kingaku10C = fromRow.NFhyo2_2Kingaku11C
            .NFhyo2_2Kingaku10D = fromRow.NFhyo2_2Kingaku11X
            ' Target 11 copies C with its Kbn, plus D, and leaves A and B unassigned.
            .NFhyo2_2Kingaku11C = fromRow.NFhyo2_2Kingaku12C
            .NFhyo2_2Kingaku11CKbn = fromRow.NFhyo2_2Kingaku12CKbn
            .NFhyo2_2Kingaku11D = fromRow.NFhyo2_2Kingaku12X
            ' 12A and 12B are cleared, and source 13A and 13B are not read.
            .SetFhyo2_2Kingaku12ANull()
            .SetFhyo2_2Kingaku12BNull()
            ' Target 12 takes only C and D, from source 13C and 13X.
            .NFhyo2_2Kingaku12C = fromRow.NFhyo2_2Kingaku13C
            .NFhyo2_2Kingaku12D = fromRow.NFhyo2_2Kingaku13X
            ' Targets 13 through 21 copy all four columns A, B, C and D from sources 14 through
            ' 22, with no Kbn columns. For instance, target 15D is set from source 16X.
            .NFhyo2_2Kingaku13A = fromRow.NFhyo2_2Kingaku14A
            .NFhyo2_2Kingaku13B = fromRow.NFhyo2_2Kingaku14B
            .NFhyo2_2Kingaku13C = fromRow.NFhyo2_2Kingaku14C
            .NFhyo2_2Kingaku13D = fromRow.NFhyo2_2Kingaku14X
            .NFhyo2_2Kingaku14A = fromRow.NFhyo2_2Kingaku15A
            .NFhyo2_2Kingaku14B = fromRow.NFhyo2_2Kingaku15B
            .NFhyo2_2Kingaku14C = fromRow.NFhyo2_2Kingaku15C
            .NFhyo2_2Kingaku14D = fromRow.NFhyo2_2Kingaku15X
            .NFhyo2_2Kingaku15A = fromRow.NFhyo2_2Kingaku16A
            .NFhyo2_2Kingaku15B = fromRow.NFhyo2_2Kingaku16B
            .NFhyo2_2Kingaku15C = fromRow.NFhyo2_2Kingaku16C
            .NFhyo2_2Kingaku15D = fromRow.NFhyo2_2Kingaku16X
            .NFhyo2_2Kingaku16A = fromRow.NFhyo2_2Kingaku17A
            .NFhyo2_2Kingaku16B = fromRow.NFhyo2_2Kingaku17B
            .NFhyo2_2Kingaku16C = fromRow.NFhyo2_2Kingaku17C
            .NFhyo2_2Kingaku16D = fromRow.NFhyo2_2Kingaku17X
            .NFhyo2_2Kingaku17A = fromRow.NFhyo2_2Kingaku18A
            .NFhyo2_2Kingaku17B = fromRow.NFhyo2_2Kingaku18B
            .NFhyo2_2Kingaku17C = fromRow.NFhyo2_2Kingaku18C
            .NFhyo2_2Kingaku17D = fromRow.NFhyo2_2Kingaku18X
            .NFhyo2_2Kingaku18A = fromRow.NFhyo2_2Kingaku19A
            .NFhyo2_2Kingaku18B = fromRow.NFhyo2_2Kingaku19B
            .NFhyo2_2Kingaku18C = fromRow.NFhyo2_2Kingaku19C
            .NFhyo2_2Kingaku18D = fromRow.NFhyo2_2Kingaku19X
            .NFhyo2_2Kingaku19A = fromRow.NFhyo2_2Kingaku20A
            .NFhyo2_2Kingaku19B = fromRow.NFhyo2_2Kingaku20B
            .NFhyo2_2Kingaku19C = fromRow.NFhyo2_2Kingaku20C
            .NFhyo2_2Kingaku19D = fromRow.NFhyo2_2Kingaku20X
            .NFhyo2_2Kingaku20A = fromRow.NFhyo2_2Kingaku21A
            .NFhyo2_2Kingaku20B = fromRow.NFhyo2_2Kingaku21B
            .NFhyo2_2Kingaku20C = fromRow.NFhyo2_2Kingaku21C
            .NFhyo2_2Kingaku20D = fromRow.NFhyo2_2Kingaku21X
            .NFhyo2_2Kingaku21A = fromRow.NFhyo2_2Kingaku22A
            .NFhyo2_2Kingaku21B = fromRow.NFhyo2_2Kingaku22B
            .NFhyo2_2Kingaku21C = fromRow.NFhyo2_2Kingaku22C
            .NFhyo2_2Kingaku21D = fromRow.NFhyo2_2Kingaku22X
            ' Targets 22 and 23, filled from sources 23 and 24, are the only entries after 9 that
            ' carry a Kbn column for each of A, B and C.
            .NFhyo2_2Kingaku22A = fromRow.NFhyo2_2Kingaku23A
            .NFhyo2_2Kingaku22AKbn = fromRow.NFhyo2_2Kingaku23AKbn
            .NFhyo2_2Kingaku22B = fromRow.NFhyo2_2Kingaku23B
            .NFhyo2_2Kingaku22BKbn = fromRow.NFhyo2_2Kingaku23BKbn
            .NFhyo2_2Kingaku22C = fromRow.NFhyo2_2Kingaku23C
            .NFhyo2_2Kingaku22CKbn = fromRow.NFhyo2_2Kingaku23CKbn
            .NFhyo2_2Kingaku22D = fromRow.NFhyo2_2Kingaku23X
            .NFhyo2_2Kingaku23A = fromRow.NFhyo2_2Kingaku24A
            .NFhyo2_2Kingaku23AKbn = fromRow.NFhyo2_2Kingaku24AKbn
            .NFhyo2_2Kingaku23B = fromRow.NFhyo2_2Kingaku24B
            .NFhyo2_2Kingaku23BKbn = fromRow.NFhyo2_2Kingaku24BKbn
            .NFhyo2_2Kingaku23C = fromRow.NFhyo2_2Kingaku24C
            .NFhyo2_2Kingaku23CKbn = fromRow.NFhyo2_2Kingaku24CKbn
            .NFhyo2_2Kingaku23D = fromRow.NFhyo2_2Kingaku24X
            ' Target 24 is the last entry written and mirrors source 25 without Kbn columns.
            ' Source 25 is therefore the highest source entry this method reads.
            .NFhyo2_2Kingaku24A = fromRow.NFhyo2_2Kingaku25A
            .NFhyo2_2Kingaku24B = fromRow.NFhyo2_2Kingaku25B
            .NFhyo2_2Kingaku24C = fromRow.NFhyo2_2Kingaku25C
            ' A typed row throws when a source column read here holds DBNull, so every column
            ' read must be filled first.
            .NFhyo2_2Kingaku24D = fromRow.NFhyo2_2Kingaku25X

        End With
    End Sub

End Class
