Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.BusinessLogic

Partial Public Class ShzOutputStyleConvertLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' Copies one row of the 2-2 form data into the 2 form row, field by field. Both tables are
    ''' read at index 0, so each must already hold at least one row or the indexer throws. Only the
    ''' first row of each table is used. Items 2 to 7 are read from the source's D-suffixed columns,
    ''' while the other items come from C-suffixed columns. Switching a source column changes the
    ''' figure written without any error.
    ''' </summary>
    Private Sub SetV272Fhyo2DataFromV272Fhyo22()

        ' Values are moved as stored and nothing is recomputed. The derived lines (4, 11, 16,
        ' 20, 21, 23) must already agree with their inputs in the source.
        Dim sourceRow As ShzV272Fhyo2_2IppanData.T_ShzV272Fhyo2_2IppanRow = _
            Me.dataResultDs.ShzV272Fhyo22Ippan.T_ShzV272Fhyo2_2Ippan(0)

        ' The destination row is overwritten in place. Any column not assigned below keeps
        ' whatever it held before.
        Dim destinationRow As ShzV272Fhyo2IppanData.T_ShzV272Fhyo2IppanRow = _
            Me.dataResultDs.ShzV272Fhyo2Ippan.T_ShzV272Fhyo2Ippan(0)

        '事務所コードをコピー
        destinationRow.NJimushoID = sourceRow.NJimushoID

        '内部事業所コードをコピー
        destinationRow.NNaibuID = sourceRow.NNaibuID

        '１．課税売上額(税込)（※２）
        destinationRow.NFhyo2Kingaku1 = sourceRow.NFhyo2_2Kingaku1C
        ' Where an amount has a Kbn flag, the flag is copied with it so the two stay paired.
        ' Amounts without a flag are copied alone.
        destinationRow.NFhyo2Kingaku1Kbn = sourceRow.NFhyo2_2Kingaku1CKbn

        '２．売上げに係る対価の返還等金額(税込)の合計額
        destinationRow.NFhyo2Kingaku2 = sourceRow.NFhyo2_2Kingaku2D

        '３．売上げに係る貸倒れ額
        destinationRow.NFhyo2Kingaku3 = sourceRow.NFhyo2_2Kingaku3D

        '４．税抜課税売上額（１－２－３）
        destinationRow.NFhyo2Kingaku4 = sourceRow.NFhyo2_2Kingaku4D

        '５．課税売上額（４の内数）
        destinationRow.NFhyo2Kingaku5 = sourceRow.NFhyo2_2Kingaku5D

        '６．免税売上額（４の内数）
        destinationRow.NFhyo2Kingaku6 = sourceRow.NFhyo2_2Kingaku6D

        '７．非課税売上額（４の内数）
        destinationRow.NFhyo2Kingaku7 = sourceRow.NFhyo2_2Kingaku7D

        '(10)課税売上割合(9／8)
        destinationRow.NKazeiUriageRate = sourceRow.NKazeiUriageRate
        ' The rate and its flag come from the source's own rate columns. The rate is not worked
        ' out here from items 8 and 9, so a stale source rate is carried over as is.
        destinationRow.NKazeiUriageRateKbn = sourceRow.NKazeiUriageRateKbn

        '８．課税仕入れに係る金額(税込)（※２）
        destinationRow.NFhyo2Kingaku8 = sourceRow.NFhyo2_2Kingaku8C
        destinationRow.NFhyo2Kingaku8Kbn = sourceRow.NFhyo2_2Kingaku8CKbn

        '９．課税仕入れに係る対価の返還等金額(税込)（※２）
        destinationRow.NFhyo2Kingaku9 = sourceRow.NFhyo2_2Kingaku9C
        destinationRow.NFhyo2Kingaku9Kbn = sourceRow.NFhyo2_2Kingaku9CKbn

        '10．貸倒れに係る税額　※
        destinationRow.NFhyo2Kingaku10 = sourceRow.NFhyo2_2Kingaku10C

        '11．課税仕入れに係る消費税額（（8－9）×7.8／110）
        destinationRow.NFhyo2Kingaku11 = sourceRow.NFhyo2_2Kingaku11C
        ' Item 11 is copied, not recomputed. For example, if the source holds 8 = 1,100,000 and 9
        ' = 0 but 11 = 0, the destination also gets 0.
        destinationRow.NFhyo2Kingaku11Kbn = sourceRow.NFhyo2_2Kingaku11CKbn

        '12．課税貨物に係る消費税額（地方税法第72条の83に掲げる金額）　※
        destinationRow.NFhyo2Kingaku12 = sourceRow.NFhyo2_2Kingaku12C

        '13．納税義務の免除を受けないこと（受けなくなったこと）となる場合の调整対象固定資産に係る消費税額（附則28条）　※
        destinationRow.NFhyo2Kingaku13 = sourceRow.NFhyo2_2Kingaku13C

        '14．事業者免税点制度及び簡易課税制度が適用されないこととなる場合の調整対象固定資産に係る消費税額（附則28条）　※
        destinationRow.NFhyo2Kingaku14 = sourceRow.NFhyo2_2Kingaku14C

        '15．課税貨物に係る消費税額　※
        destinationRow.NFhyo2Kingaku15 = sourceRow.NFhyo2_2Kingaku15C

        '16．課税仕入れに係る消費税額（11－12＋13＋15）
        destinationRow.NFhyo2Kingaku16 = sourceRow.NFhyo2_2Kingaku16C

        '17．特定課税仕入れに係る支払対価の額(税込)
        destinationRow.NFhyo2Kingaku17 = sourceRow.NFhyo2_2Kingaku17C

        '18．課税標準となる特定課税仕入れに係る金額(17×100／110)
        destinationRow.NFhyo2Kingaku18 = sourceRow.NFhyo2_2Kingaku18C

        '19．消費税額(18×6.24／100)
        destinationRow.NFhyo2Kingaku19 = sourceRow.NFhyo2_2Kingaku19C
        '20．控除対象仕入税額（16＋19）
        destinationRow.NFhyo2Kingaku20 = sourceRow.NFhyo2_2Kingaku20C
        '21．差引税額（11－9＋13－14－16＋20）
        destinationRow.NFhyo2Kingaku21 = sourceRow.NFhyo2_2Kingaku21C
        ' Item 22 has no label comment here. It moves with its Kbn flag in the same way as items
        ' 1, 8, 9, 11 and 23.
        destinationRow.NFhyo2Kingaku22 = sourceRow.NFhyo2_2Kingaku22C
        destinationRow.NFhyo2Kingaku22Kbn = sourceRow.NFhyo2_2Kingaku22CKbn
        '23．納付税額（21）
        destinationRow.NFhyo2Kingaku23 = sourceRow.NFhyo2_2Kingaku23C
        ' The label says item 23 equals item 21, but the source's own item 23 is copied. If the
        ' source's 21 and 23 differ, the destination keeps that difference.
        destinationRow.NFhyo2Kingaku23Kbn = sourceRow.NFhyo2_2Kingaku23CKbn
        '24．中間納付額 ※
        destinationRow.NFhyo2Kingaku24 = sourceRow.NFhyo2_2Kingaku24C

    End Sub


    ''' <summary>
    ''' Fills the first table of the form from the 8 percent source row. The parameter picks which
    ''' column group receives items 1 and 5. With "1" the _1 group is filled and the plain group is
    ''' emptied. With "0" it is the other way round. The _2 group is always emptied. A value other
    ''' than "0" or "1" runs neither branch, so the plain and _1 columns for items 1 and 5 keep
    ''' their earlier contents. Passing Nothing throws at the first Equals call. String.Equals is
    ''' exact, so " 1" or "01" do not match.
    ''' </summary>
    Private Sub SetV272Fuhyo1DataFrom8PerFhyo1(ByVal afterTokuKazeiShiireYoshikiSelectKbn As String)

        ' Only row 0 of the source table is read. An empty table makes this line throw before
        ' anything is written.
        Dim sourceRow As Shz8perFhyo1IppanData.T_Shz8perFhyo1IppanRow = _
            Me.dataResultDs.Shz8perFhyo1Ippan.T_Shz8perFhyo1Ippan(0)

        ' The destination row is overwritten in place. Columns this method does not touch keep
        ' their previous values.
        Dim destinationRow As ShzV272Fhyo1IppanData.T_ShzV272Fhyo1IppanRow = _
            Me.dataResultDs.ShzV272Fhyo1Ippan.T_ShzV272Fhyo1Ippan(0)

        '事務所コードをコピー
        destinationRow.NJimushoID = sourceRow.NJimushoID

        '内部事業所コードをコピー
        destinationRow.NNaibuID = sourceRow.NNaibuID

        '（４）の①旧税率分　(61)
        If afterTokuKazeiShiireYoshikiSelectKbn.Equals("1") Then
            ' With "1", the plain old-rate columns are emptied so that only the _1 columns
            ' carry figures. Flags go to False, meaning unused.
            destinationRow.SetFhyo1Kingaku1ANull()                'NULL
            destinationRow.Fhyo1Kingaku1AKbn = False         '0不使用
            destinationRow.SetFhyo1Kingaku1BNull()                'NULL
            destinationRow.Fhyo1Kingaku1BKbn = False         '0不使用
            destinationRow.SetFhyo1Kingaku1CNull()                'NULL
            destinationRow.Fhyo1Kingaku1CKbn = False         '0不使用
            destinationRow.SetFhyo1Kingaku1DNull()                'NULL

            ' The source's plain item 1 columns are what fill the _1 columns. Whichever branch
            ' runs, the destination therefore gets the same source figures, only under different
            ' column names.
            destinationRow.NFhyo1Kingaku1_1A = sourceRow.NFhyo1Kingaku1A
            destinationRow.NFhyo1Kingaku1_1AKbn = sourceRow.NFhyo1Kingaku1AKbn
            destinationRow.NFhyo1Kingaku1_1B = sourceRow.NFhyo1Kingaku1B
            destinationRow.NFhyo1Kingaku1_1BKbn = sourceRow.NFhyo1Kingaku1BKbn
            destinationRow.NFhyo1Kingaku1_1C = sourceRow.NFhyo1Kingaku1C
            destinationRow.NFhyo1Kingaku1_1CKbn = sourceRow.NFhyo1Kingaku1CKbn
            ' Column D has no flag in either group, so only its amount is moved or nulled.
            destinationRow.NFhyo1Kingaku1_1D = sourceRow.NFhyo1Kingaku1D


        ElseIf afterTokuKazeiShiireYoshikiSelectKbn.Equals("0") Then
            ' With "0", the figures stay in the plain columns, and the _1 columns are emptied
            ' below so only one layout is filled.
            destinationRow.Fhyo1Kingaku1A = sourceRow.Fhyo1Kingaku1A
            destinationRow.Fhyo1Kingaku1AKbn = sourceRow.Fhyo1Kingaku1AKbn
            destinationRow.Fhyo1Kingaku1B = sourceRow.Fhyo1Kingaku1B
            destinationRow.Fhyo1Kingaku1BKbn = sourceRow.Fhyo1Kingaku1BKbn
            destinationRow.Fhyo1Kingaku1C = sourceRow.Fhyo1Kingaku1C
            destinationRow.Fhyo1Kingaku1CKbn = sourceRow.Fhyo1Kingaku1CKbn
            destinationRow.Fhyo1Kingaku1D = sourceRow.Fhyo1Kingaku1D

            ' Emptying the _1 group in this branch keeps the two layouts from being filled at
            ' once.
            destinationRow.SetFhyo1Kingaku1_1ANull()                'NULL
            destinationRow.Fhyo1Kingaku1_1AKbn = False         '0不使用
            destinationRow.SetFhyo1Kingaku1_1BNull()                'NULL
            destinationRow.Fhyo1Kingaku1_1BKbn = False         '0不使用
            destinationRow.SetFhyo1Kingaku1_1CNull()                'NULL
            destinationRow.Fhyo1Kingaku1_1CKbn = False         '0不使用
            destinationRow.SetFhyo1Kingaku1_1DNull()                'NULL
        End If

        ' The _2 group for item 1 has only C and D columns. It is nulled on every call, whatever
        ' the parameter holds, so no earlier _2 value survives.
        destinationRow.SetFhyo1Kingaku1_2CNull()                'NULL
        destinationRow.Fhyo1Kingaku1_2CKbn = False         '0不使用
        destinationRow.SetFhyo1Kingaku1_2DNull()                'NULL

        ' Items 2 to 4 do not depend on the parameter. All four columns A to D are copied, and A
        ' to C carry their flags with them.
        destinationRow.NFhyo1Kingaku2A = sourceRow.NFhyo1Kingaku2A
        destinationRow.NFhyo1Kingaku2AKbn = sourceRow.NFhyo1Kingaku2AKbn
        destinationRow.NFhyo1Kingaku2B = sourceRow.NFhyo1Kingaku2B
        destinationRow.NFhyo1Kingaku2BKbn = sourceRow.NFhyo1Kingaku2BKbn
        destinationRow.NFhyo1Kingaku2C = sourceRow.NFhyo1Kingaku2C
        destinationRow.NFhyo1Kingaku2CKbn = sourceRow.NFhyo1Kingaku2CKbn
        destinationRow.NFhyo1Kingaku2D = sourceRow.NFhyo1Kingaku2D

        destinationRow.NFhyo1Kingaku3A = sourceRow.NFhyo1Kingaku3A
        destinationRow.NFhyo1Kingaku3AKbn = sourceRow.NFhyo1Kingaku3AKbn
        destinationRow.NFhyo1Kingaku3B = sourceRow.NFhyo1Kingaku3B
        destinationRow.NFhyo1Kingaku3BKbn = sourceRow.NFhyo1Kingaku3BKbn
        destinationRow.NFhyo1Kingaku3C = sourceRow.NFhyo1Kingaku3C
        destinationRow.NFhyo1Kingaku3CKbn = sourceRow.NFhyo1Kingaku3CKbn
        destinationRow.NFhyo1Kingaku3D = sourceRow.NFhyo1Kingaku3D

        destinationRow.NFhyo1Kingaku4A = sourceRow.NFhyo1Kingaku4A
        destinationRow.NFhyo1Kingaku4AKbn = sourceRow.NFhyo1Kingaku4AKbn
        destinationRow.NFhyo1Kingaku4B = sourceRow.NFhyo1Kingaku4B
        destinationRow.NFhyo1Kingaku4BKbn = sourceRow.NFhyo1Kingaku4BKbn
        destinationRow.NFhyo1Kingaku4C = sourceRow.NFhyo1Kingaku4C
        destinationRow.NFhyo1Kingaku4CKbn = sourceRow.NFhyo1Kingaku4CKbn
        destinationRow.NFhyo1Kingaku4D = sourceRow.NFhyo1Kingaku4D

        ' This checks the same parameter again, so that item 5 uses the same column group that was
        ' chosen for item 1.
        If afterTokuKazeiShiireYoshikiSelectKbn.Equals("1") Then
            destinationRow.SetFhyo1Kingaku5ANull()                'NULL
            destinationRow.Fhyo1Kingaku5AKbn = False         '0
            destinationRow.SetFhyo1Kingaku5BNull()                'NULL
            destinationRow.Fhyo1Kingaku5BKbn = False         '0
            destinationRow.SetFhyo1Kingaku5CNull()                'NULL
            destinationRow.Fhyo1Kingaku5CKbn = False         '0
            destinationRow.SetFhyo1Kingaku5DNull()                'NULL

            ' Only amounts move into the _1 columns. No _1 flag is set here, so those flags
            ' keep their prior values.
            destinationRow.NFhyo1Kingaku5_1A = sourceRow.NFhyo1Kingaku5A
            destinationRow.NFhyo1Kingaku5_1B = sourceRow.NFhyo1Kingaku5B
            destinationRow.NFhyo1Kingaku5_1C = sourceRow.NFhyo1Kingaku5C
            destinationRow.NFhyo1Kingaku5_1D = sourceRow.NFhyo1Kingaku5D


        ElseIf afterTokuKazeiShiireYoshikiSelectKbn.Equals("0") Then
            ' Here the item 5 flags are forced to False instead of being copied. A source flag of
            ' True still ends as False in the destination. This differs from item 1, where the
            ' source flags are carried over.
            destinationRow.Fhyo1Kingaku5A = sourceRow.Fhyo1Kingaku5A
            destinationRow.Fhyo1Kingaku5AKbn = False         '0
            destinationRow.Fhyo1Kingaku5B = sourceRow.Fhyo1Kingaku5B
            destinationRow.Fhyo1Kingaku5BKbn = False         '0
            destinationRow.Fhyo1Kingaku5C = sourceRow.Fhyo1Kingaku5C
            destinationRow.Fhyo1Kingaku5CKbn = False         '0
            destinationRow.Fhyo1Kingaku5D = sourceRow.Fhyo1Kingaku5D

            ' Only the _1 amounts are nulled for item 5. No _1 flag is written in either branch,
            ' so those flags keep their prior values.
            destinationRow.SetFhyo1Kingaku5_1ANull()                'NULL
            destinationRow.SetFhyo1Kingaku5_1BNull()                'NULL
            destinationRow.SetFhyo1Kingaku5_1CNull()                'NULL
            destinationRow.SetFhyo1Kingaku5_1DNull()                'NULL

        End If

        ' As with item 1, the item 5 _2 amounts are cleared on every call, and their flags are
        ' left unchanged.
        destinationRow.SetFhyo1Kingaku5_2CNull()                'NULL
        destinationRow.SetFhyo1Kingaku5_2DNull()                'NULL

        ' Items 6 to 9 are copied for columns A to D with no flags. If a destination flag exists
        ' for these columns, it keeps its earlier value.
        destinationRow.NFhyo1Kingaku6A = sourceRow.NFhyo1Kingaku6A
        destinationRow.NFhyo1Kingaku6B = sourceRow.NFhyo1Kingaku6B
        destinationRow.NFhyo1Kingaku6C = sourceRow.NFhyo1Kingaku6C
        destinationRow.NFhyo1Kingaku6D = sourceRow.NFhyo1Kingaku6D

        destinationRow.NFhyo1Kingaku7A = sourceRow.NFhyo1Kingaku7A
        destinationRow.NFhyo1Kingaku7B = sourceRow.NFhyo1Kingaku7B
        destinationRow.NFhyo1Kingaku7C = sourceRow.NFhyo1Kingaku7C
        destinationRow.NFhyo1Kingaku7D = sourceRow.NFhyo1Kingaku7D

        destinationRow.NFhyo1Kingaku8A = sourceRow.NFhyo1Kingaku8A
        destinationRow.NFhyo1Kingaku8B = sourceRow.NFhyo1Kingaku8B
        destinationRow.NFhyo1Kingaku8C = sourceRow.NFhyo1Kingaku8C
        destinationRow.NFhyo1Kingaku8D = sourceRow.NFhyo1Kingaku8D

        destinationRow.NFhyo1Kingaku9A = sourceRow.NFhyo1Kingaku9A
        destinationRow.NFhyo1Kingaku9B = sourceRow.NFhyo1Kingaku9B
        destinationRow.NFhyo1Kingaku9C = sourceRow.NFhyo1Kingaku9C
        destinationRow.NFhyo1Kingaku9D = sourceRow.NFhyo1Kingaku9D

        ' Item 10 has only column D.
        destinationRow.NFhyo1Kingaku10D = sourceRow.NFhyo1Kingaku10D

        ' Items 11 and 12 have no A column. B and C move together with their flags, and D moves
        ' alone.
        destinationRow.NFhyo1Kingaku11B = sourceRow.NFhyo1Kingaku11B
        destinationRow.NFhyo1Kingaku11BKbn = sourceRow.NFhyo1Kingaku11BKbn
        destinationRow.NFhyo1Kingaku11C = sourceRow.NFhyo1Kingaku11C
        destinationRow.NFhyo1Kingaku11CKbn = sourceRow.NFhyo1Kingaku11CKbn
        destinationRow.NFhyo1Kingaku11D = sourceRow.NFhyo1Kingaku11D

        destinationRow.NFhyo1Kingaku12B = sourceRow.NFhyo1Kingaku12B
        destinationRow.NFhyo1Kingaku12BKbn = sourceRow.NFhyo1Kingaku12BKbn
        destinationRow.NFhyo1Kingaku12C = sourceRow.NFhyo1Kingaku12C
        destinationRow.NFhyo1Kingaku12CKbn = sourceRow.NFhyo1Kingaku12CKbn
        destinationRow.NFhyo1Kingaku12D = sourceRow.NFhyo1Kingaku12D

        ' Item 13 has only column D.
        destinationRow.NFhyo1Kingaku13D = sourceRow.NFhyo1Kingaku13D

        ' Items 14 and 15 cover columns B to D and carry no flags.
        destinationRow.NFhyo1Kingaku14B = sourceRow.NFhyo1Kingaku14B
        destinationRow.NFhyo1Kingaku14C = sourceRow.NFhyo1Kingaku14C
        destinationRow.NFhyo1Kingaku14D = sourceRow.NFhyo1Kingaku14D

        destinationRow.NFhyo1Kingaku15B = sourceRow.NFhyo1Kingaku15B
        destinationRow.NFhyo1Kingaku15C = sourceRow.NFhyo1Kingaku15C
        destinationRow.NFhyo1Kingaku15D = sourceRow.NFhyo1Kingaku15D
        ' Item 16 has only column D. It is the last value written, and nothing after it rechecks
        ' or recomputes the totals.
        destinationRow.NFhyo1Kingaku16D = sourceRow.NFhyo1Kingaku16D

    End Sub

End Class
