' Fills in the computed amounts of one tax-form row and returns the same DataSet after clamping it
' to range limits. It works on the first row of T_Shz8perFhyo2_2Ippan, read with the first row of
' M_CmmKomonsakiInfo, and may first copy sales and purchase totals from two optional tables. The
' steps run in a fixed order: column totals, the sales ratio, tax-in-purchase amounts, then one of
' three deduction paths, then the split of negatives. Later steps read fields that earlier steps
' wrote, so reordering changes results. Each field that has a matching Kbn flag is left untouched
' when that flag is set.
Option Strict Off
Option Explicit On

Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Data.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Math
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzNullReplace



Partial Public Class ShzCalcLogic

#Region "変数の計算"

#Region "第八条の規定による特例(法第28条第2項第一号ロ 及び 二号イの適用)附表2"

    ''' <summary>
    ''' Every table this method reads must have at least one row, because Rows(0) throws on an empty
    ''' table. The row is changed in place in the passed DataSet.
    ''' </summary>
    Public Function Shz8PerFuhyo22(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet

        ' Both rows are the first row of their tables. The calculation treats each table as
        ' holding a single record.
        Dim row As DataRow = ds.Tables("T_Shz8perFhyo2_2Ippan").Rows(0)
        Dim rowKComon As DataRow = ds.Tables("M_CmmKomonsakiInfo").Rows(0)


        '第8条の3第2項及び第3項の規定の適用
        Dim uriage As DataRow
        Dim shiire As DataRow
        Dim rowFhyo2_2 As DataRow

        ' rowFhyo2_2 is the same object as row. Writes through either name change the same
        ' DataRow.
        rowFhyo2_2 = row
        ' Copying from the sales and purchase tables needs HojinKojinKbn to be true and both
        ' tables to exist. Otherwise 1B, 1C, 8B and 8C keep their stored values.
        If NBool(rowKComon("HojinKojinKbn")) AndAlso _
            ds.Tables.Contains("T_Shz8perKazeiUriage") AndAlso ds.Tables.Contains("T_Shz8perKazeiShiire") Then

            uriage = ds.Tables("T_Shz8perKazeiUriage").Rows(0)
            shiire = ds.Tables("T_Shz8perKazeiShiire").Rows(0)
            ' When a Kbn flag is set, the field holds a value entered by hand and is not
            ' overwritten. The same rule applies to each Kbn check below.
            If Not NBool(rowFhyo2_2("Fhyo2_2Kingaku1BKbn")) Then rowFhyo2_2("Fhyo2_2Kingaku1B") = NDec(uriage("KazeiUriageKingaku14"), False)
            If Not NBool(rowFhyo2_2("Fhyo2_2Kingaku1CKbn")) Then rowFhyo2_2("Fhyo2_2Kingaku1C") = NDec(uriage("KazeiUriageKingaku15"), False)
            ' The 8B and 8C purchase figures each add an amount column and a Karibarai column from
            ' the purchase row.
            If Not NBool(rowFhyo2_2("Fhyo2_2Kingaku8BKbn")) Then rowFhyo2_2("Fhyo2_2Kingaku8B") = NDec(shiire("KazeiShiireKingaku13B"), False) + NDec(shiire("KazeiShiireKaribarai14"), False)
            If Not NBool(rowFhyo2_2("Fhyo2_2Kingaku8CKbn")) Then rowFhyo2_2("Fhyo2_2Kingaku8C") = NDec(shiire("KazeiShiireKingaku13C"), False) + NDec(shiire("KazeiShiireKaribarai15"), False)
        End If

        rowFhyo2_2("Fhyo2_2Kingaku1D") = NDec(rowFhyo2_2("Fhyo2_2Kingaku1A"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku1B"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku1C"), False)
        ' 4D is floored at 0 and 5D takes it, so a negative sum cannot offset 6D in 7D.
        rowFhyo2_2("Fhyo2_2Kingaku4D") = NDec(rowFhyo2_2("Fhyo2_2Kingaku1D"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku2D"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku3D"), False)
        If NDec(rowFhyo2_2("Fhyo2_2Kingaku4D"), False) < 0 Then
            rowFhyo2_2("Fhyo2_2Kingaku4D") = 0
        End If
        rowFhyo2_2("Fhyo2_2Kingaku5D") = NDec(rowFhyo2_2("Fhyo2_2Kingaku4D"), False)
        rowFhyo2_2("Fhyo2_2Kingaku7D") = NDec(rowFhyo2_2("Fhyo2_2Kingaku5D"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku6D"), False)
        If NDec(rowFhyo2_2("Fhyo2_2Kingaku7D"), False) < 0 Then
            rowFhyo2_2("Fhyo2_2Kingaku7D") = 0
        End If

        ' The ratio is recomputed only when KazeiUriageRateKbn is unset. Example: 4D = 950 and 7D
        ' = 1000 gives 950 / 1000 * 100 = 95. The value stays unrounded until the end of the
        ' method.
        If Not NBool(rowFhyo2_2("KazeiUriageRateKbn")) Then
            ' Checking 7D for zero first keeps the division from running with a zero divisor.
            If NDec(rowFhyo2_2("Fhyo2_2Kingaku7D"), False) = 0 Then
                rowFhyo2_2("KazeiUriageRate") = 0
            Else
                rowFhyo2_2("KazeiUriageRate") = (NDec(rowFhyo2_2("Fhyo2_2Kingaku4D"), False) / NDec(rowFhyo2_2("Fhyo2_2Kingaku7D"), False)) * 100
            End If
            ' Not applies to the first comparison only. The test reads as "4D is not 0 and 7D is
            ' 0", which forces the ratio to 100 in that case.
            If Not NDec(rowFhyo2_2("Fhyo2_2Kingaku4D"), False) = 0 And NDec(rowFhyo2_2("Fhyo2_2Kingaku7D"), False) = 0 Then
                rowFhyo2_2("KazeiUriageRate") = 100
            End If

            '<=2011/04/01改訂
            If NDec(rowFhyo2_2("KazeiUriageRate"), False) < 0 Then
                rowFhyo2_2("KazeiUriageRate") = 0
            End If
            If NDec(rowFhyo2_2("KazeiUriageRate"), False) > 100 Then
                rowFhyo2_2("KazeiUriageRate") = 100
            End If
            '=> 2011/04/01改訂
        End If

        rowFhyo2_2("Fhyo2_2Kingaku8D") = NDec(rowFhyo2_2("Fhyo2_2Kingaku8A"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku8B"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku8C"), False)
        ' Each column's 8 amount is scaled by its own fixed fraction and truncated. Example: 8A =
        ' 103000 gives 103000 * 3 / 103 = 3000, 8B = 105000 gives 4000, and 8C = 108000 gives
        ' 6300.
        If Not NBool(rowFhyo2_2("Fhyo2_2Kingaku9AKbn")) Then rowFhyo2_2("Fhyo2_2Kingaku9A") = RoundDown(NDec(rowFhyo2_2("Fhyo2_2Kingaku8A"), False) * 3 / 103, 0)
        If Not NBool(rowFhyo2_2("Fhyo2_2Kingaku9BKbn")) Then rowFhyo2_2("Fhyo2_2Kingaku9B") = RoundDown(NDec(rowFhyo2_2("Fhyo2_2Kingaku8B"), False) * 4 / 105, 0)
        If Not NBool(rowFhyo2_2("Fhyo2_2Kingaku9CKbn")) Then rowFhyo2_2("Fhyo2_2Kingaku9C") = RoundDown(NDec(rowFhyo2_2("Fhyo2_2Kingaku8C"), False) * 6.3D / 108, 0)
        rowFhyo2_2("Fhyo2_2Kingaku9D") = NDec(rowFhyo2_2("Fhyo2_2Kingaku9A"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku9B"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku9C"), False)
        rowFhyo2_2("Fhyo2_2Kingaku10D") = NDec(rowFhyo2_2("Fhyo2_2Kingaku10A"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku10B"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku10C"), False)
        rowFhyo2_2("Fhyo2_2Kingaku11D") = NDec(rowFhyo2_2("Fhyo2_2Kingaku11A"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku11B"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku11C"), False)
        ' Rows 12A to 12C are the column totals of rows 9, 10 and 11. 12D then adds the three
        ' columns, so it equals the sum of 9D, 10D and 11D.
        rowFhyo2_2("Fhyo2_2Kingaku12A") = NDec(rowFhyo2_2("Fhyo2_2Kingaku9A"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku10A"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku11A"), False)
        rowFhyo2_2("Fhyo2_2Kingaku12B") = NDec(rowFhyo2_2("Fhyo2_2Kingaku9B"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku10B"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku11B"), False)
        rowFhyo2_2("Fhyo2_2Kingaku12C") = NDec(rowFhyo2_2("Fhyo2_2Kingaku9C"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku10C"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku11C"), False)
        rowFhyo2_2("Fhyo2_2Kingaku12D") = NDec(rowFhyo2_2("Fhyo2_2Kingaku12A"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku12B"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku12C"), False)

        ' 課税売上割合が95％以上の判定
        Dim cDacCommon As New ShzDacCommon
        ' The same DataSet is passed for all four arguments. The Boolean result, together with a
        ' ratio of at least 95, picks the full-deduction path here and again at each later repeat
        ' of this test. Those tests must stay identical.
        Dim is80Per5OkuOver As Boolean = cDacCommon.Is8Per5OkuOver(userContext, ds, ds, ds, ds)

        ' This test compares the unrounded ratio. A value such as 94.999 is therefore below 95
        ' even though it would display as 94.99 after rounding.
        If Not is80Per5OkuOver AndAlso NDec(rowFhyo2_2("KazeiUriageRate"), False) >= 95 Then

            ' v18.1(ウ)複数税率対応 データ項目追加
            rowFhyo2_2("Fhyo2_2Kingaku13A") = NDec(rowFhyo2_2("Fhyo2_2Kingaku12A"), False)
            rowFhyo2_2("Fhyo2_2Kingaku13B") = NDec(rowFhyo2_2("Fhyo2_2Kingaku12B"), False)
            rowFhyo2_2("Fhyo2_2Kingaku13C") = NDec(rowFhyo2_2("Fhyo2_2Kingaku12C"), False)

        Else

            ' v18.1(ウ)複数税率対応 データ項目追加
            rowFhyo2_2("Fhyo2_2Kingaku13A") = DBNull.Value
            rowFhyo2_2("Fhyo2_2Kingaku13B") = DBNull.Value
            rowFhyo2_2("Fhyo2_2Kingaku13C") = DBNull.Value

        End If
        rowFhyo2_2("Fhyo2_2Kingaku13D") = NDec(rowFhyo2_2("Fhyo2_2Kingaku13A"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku13B"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku13C"), False)

        ' 按分計算をする場合の計算
        If NBool(rowKComon("ShirekojoAnbunKbn")) Then

            ' 20年2月18日訂正: 順ずる割合が０％の場合は、非課税売上割合 分の計算をしない
            If NDec(rowKComon("JunzuruWariai"), False) <> 0 Then

                ' v18.1(ウ)複数税率対応
                rowFhyo2_2("Fhyo2_2Kingaku16A") = RoundDown(NDec(rowFhyo2_2("Fhyo2_2Kingaku14A"), False) + _
                                                            (NDec(rowFhyo2_2("Fhyo2_2Kingaku15A"), False) * NDec(rowKComon("JunzuruWariai"), False)) / 100, 0)
                rowFhyo2_2("Fhyo2_2Kingaku16B") = RoundDown(NDec(rowFhyo2_2("Fhyo2_2Kingaku14B"), False) + _
                                                            (NDec(rowFhyo2_2("Fhyo2_2Kingaku15B"), False) * NDec(rowKComon("JunzuruWariai"), False)) / 100, 0)
                rowFhyo2_2("Fhyo2_2Kingaku16C") = RoundDown(NDec(rowFhyo2_2("Fhyo2_2Kingaku14C"), False) + _
                                                            (NDec(rowFhyo2_2("Fhyo2_2Kingaku15C"), False) * NDec(rowKComon("JunzuruWariai"), False)) / 100, 0)

            Else

                ' 20年2月18日訂正: 順ずる割合が０の場合
                rowFhyo2_2("Fhyo2_2Kingaku16A") = RoundDown(NDec(rowFhyo2_2("Fhyo2_2Kingaku14A"), False) + _
                                                            (NDec(rowFhyo2_2("Fhyo2_2Kingaku15A"), False) * NDec(rowFhyo2_2("KazeiUriageRate"), False)) / 100, 0)
                rowFhyo2_2("Fhyo2_2Kingaku16B") = RoundDown(NDec(rowFhyo2_2("Fhyo2_2Kingaku14B"), False) + _
                                                            (NDec(rowFhyo2_2("Fhyo2_2Kingaku15B"), False) * NDec(rowFhyo2_2("KazeiUriageRate"), False)) / 100, 0)
                rowFhyo2_2("Fhyo2_2Kingaku16C") = RoundDown(NDec(rowFhyo2_2("Fhyo2_2Kingaku14C"), False) + _
                                                            (NDec(rowFhyo2_2("Fhyo2_2Kingaku15C"), False) * NDec(rowFhyo2_2("KazeiUriageRate"), False)) / 100, 0)

            End If
            rowFhyo2_2("Fhyo2_2Kingaku17A") = DBNull.Value
            rowFhyo2_2("Fhyo2_2Kingaku17B") = DBNull.Value
            rowFhyo2_2("Fhyo2_2Kingaku17C") = DBNull.Value

        Else

            rowFhyo2_2("Fhyo2_2Kingaku14A") = DBNull.Value
            rowFhyo2_2("Fhyo2_2Kingaku14B") = DBNull.Value
            rowFhyo2_2("Fhyo2_2Kingaku14C") = DBNull.Value

            rowFhyo2_2("Fhyo2_2Kingaku15A") = DBNull.Value
            rowFhyo2_2("Fhyo2_2Kingaku15B") = DBNull.Value
            rowFhyo2_2("Fhyo2_2Kingaku15C") = DBNull.Value

            rowFhyo2_2("Fhyo2_2Kingaku16A") = DBNull.Value
            rowFhyo2_2("Fhyo2_2Kingaku16B") = DBNull.Value
            rowFhyo2_2("Fhyo2_2Kingaku16C") = DBNull.Value

            '=> 2011/04/01改訂
            rowFhyo2_2("Fhyo2_2Kingaku17A") = RoundDown(NDec(rowFhyo2_2("Fhyo2_2Kingaku12A"), False) * NDec(rowFhyo2_2("KazeiUriageRate"), False) / 100, 0)
            rowFhyo2_2("Fhyo2_2Kingaku17B") = RoundDown(NDec(rowFhyo2_2("Fhyo2_2Kingaku12B"), False) * NDec(rowFhyo2_2("KazeiUriageRate"), False) / 100, 0)
            rowFhyo2_2("Fhyo2_2Kingaku17C") = RoundDown(NDec(rowFhyo2_2("Fhyo2_2Kingaku12C"), False) * NDec(rowFhyo2_2("KazeiUriageRate"), False) / 100, 0)
            '<= 2011/04/01改訂

        End If

        ' On the full-deduction path, rows 14 to 17 are blanked even after the branch above filled
        ' some of them. Only row 13 then feeds row 20.
        If Not is80Per5OkuOver AndAlso NDec(rowFhyo2_2("KazeiUriageRate"), False) >= 95 Then

            ' 課税売上割合が95％以上の場合

            ' 非課税売上対応分は表示しない
            rowFhyo2_2("Fhyo2_2Kingaku14A") = DBNull.Value
            rowFhyo2_2("Fhyo2_2Kingaku14B") = DBNull.Value
            rowFhyo2_2("Fhyo2_2Kingaku14C") = DBNull.Value

            rowFhyo2_2("Fhyo2_2Kingaku15A") = DBNull.Value
            rowFhyo2_2("Fhyo2_2Kingaku15B") = DBNull.Value
            rowFhyo2_2("Fhyo2_2Kingaku15C") = DBNull.Value

            rowFhyo2_2("Fhyo2_2Kingaku16A") = DBNull.Value
            rowFhyo2_2("Fhyo2_2Kingaku16B") = DBNull.Value
            rowFhyo2_2("Fhyo2_2Kingaku16C") = DBNull.Value

            rowFhyo2_2("Fhyo2_2Kingaku17A") = DBNull.Value
            rowFhyo2_2("Fhyo2_2Kingaku17B") = DBNull.Value
            rowFhyo2_2("Fhyo2_2Kingaku17C") = DBNull.Value

        End If
        ' The D totals are summed after any blanking, so each total reflects only the rows the
        ' chosen path kept.
        rowFhyo2_2("Fhyo2_2Kingaku14D") = NDec(rowFhyo2_2("Fhyo2_2Kingaku14A"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku14B"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku14C"), False)
        rowFhyo2_2("Fhyo2_2Kingaku15D") = NDec(rowFhyo2_2("Fhyo2_2Kingaku15A"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku15B"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku15C"), False)
        rowFhyo2_2("Fhyo2_2Kingaku16D") = NDec(rowFhyo2_2("Fhyo2_2Kingaku16A"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku16B"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku16C"), False)
        rowFhyo2_2("Fhyo2_2Kingaku17D") = NDec(rowFhyo2_2("Fhyo2_2Kingaku17A"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku17B"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku17C"), False)

        rowFhyo2_2("Fhyo2_2Kingaku18D") = NDec(rowFhyo2_2("Fhyo2_2Kingaku18A"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku18B"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku18C"), False)
        rowFhyo2_2("Fhyo2_2Kingaku19D") = NDec(rowFhyo2_2("Fhyo2_2Kingaku19A"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku19B"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku19C"), False)

        ' Row 20 adds rows 18 and 19 to a base row. The base is row 13 on the full-deduction path,
        ' row 16 when ShirekojoAnbunKbn is set, and row 17 otherwise. This order must match the
        ' branches above, or row 20 would read a blanked row.
        If Not NBool(rowFhyo2_2("Fhyo2_2Kingaku20AKbn")) Then

            ' 95％以上の判定を追加
            If Not is80Per5OkuOver AndAlso NDec(rowFhyo2_2("KazeiUriageRate"), False) >= 95 Then
                rowFhyo2_2("Fhyo2_2Kingaku20A") = NDec(rowFhyo2_2("Fhyo2_2Kingaku13A"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku18A"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku19A"), False)
            ElseIf NBool(rowKComon("ShirekojoAnbunKbn")) Then
                rowFhyo2_2("Fhyo2_2Kingaku20A") = NDec(rowFhyo2_2("Fhyo2_2Kingaku16A"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku18A"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku19A"), False)
            Else
                rowFhyo2_2("Fhyo2_2Kingaku20A") = NDec(rowFhyo2_2("Fhyo2_2Kingaku17A"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku18A"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku19A"), False)
            End If


        End If
        ' This repeats the column A rule for column B.
        If Not NBool(rowFhyo2_2("Fhyo2_2Kingaku20BKbn")) Then

            ' 95％以上の判定を追加
            If Not is80Per5OkuOver AndAlso NDec(rowFhyo2_2("KazeiUriageRate"), False) >= 95 Then
                rowFhyo2_2("Fhyo2_2Kingaku20B") = NDec(rowFhyo2_2("Fhyo2_2Kingaku13B"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku18B"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku19B"), False)
            ElseIf NBool(rowKComon("ShirekojoAnbunKbn")) Then
                rowFhyo2_2("Fhyo2_2Kingaku20B") = NDec(rowFhyo2_2("Fhyo2_2Kingaku16B"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku18B"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku19B"), False)
            Else
                rowFhyo2_2("Fhyo2_2Kingaku20B") = NDec(rowFhyo2_2("Fhyo2_2Kingaku17B"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku18B"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku19B"), False)
            End If


        End If
        ' This repeats the column A rule for column C.
        If Not NBool(rowFhyo2_2("Fhyo2_2Kingaku20CKbn")) Then

            ' 95％以上の判定を追加
            If Not is80Per5OkuOver AndAlso NDec(rowFhyo2_2("KazeiUriageRate"), False) >= 95 Then
                rowFhyo2_2("Fhyo2_2Kingaku20C") = NDec(rowFhyo2_2("Fhyo2_2Kingaku13C"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku18C"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku19C"), False)
            ElseIf NBool(rowKComon("ShirekojoAnbunKbn")) Then
                rowFhyo2_2("Fhyo2_2Kingaku20C") = NDec(rowFhyo2_2("Fhyo2_2Kingaku16C"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku18C"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku19C"), False)
            Else
                rowFhyo2_2("Fhyo2_2Kingaku20C") = NDec(rowFhyo2_2("Fhyo2_2Kingaku17C"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku18C"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku19C"), False)
            End If

        End If

        ' Row 21 receives the magnitude of a negative row 20, and row 20 is then zeroed. Example:
        ' 20A = -500 gives 21A = 500 and 20A = 0; a positive 20A leaves 21A at 0.
        If Not NBool(rowFhyo2_2("Fhyo2_2Kingaku21AKbn")) Then

            rowFhyo2_2("Fhyo2_2Kingaku21A") = 0D
            If NDec(rowFhyo2_2("Fhyo2_2Kingaku20A"), False) < 0 Then
                rowFhyo2_2("Fhyo2_2Kingaku21A") = NDec(rowFhyo2_2("Fhyo2_2Kingaku20A"), False) * -1
                rowFhyo2_2("Fhyo2_2Kingaku20A") = 0D
            End If
        ElseIf Not NBool(rowFhyo2_2("Fhyo2_2Kingaku20AKbn")) Then
            ' 手入力の修正
            rowFhyo2_2("Fhyo2_2Kingaku20A") = 0D
        End If

        ' This repeats the column A split for column B.
        If Not NBool(rowFhyo2_2("Fhyo2_2Kingaku21BKbn")) Then

            rowFhyo2_2("Fhyo2_2Kingaku21B") = 0D
            If NDec(rowFhyo2_2("Fhyo2_2Kingaku20B"), False) < 0 Then
                rowFhyo2_2("Fhyo2_2Kingaku21B") = NDec(rowFhyo2_2("Fhyo2_2Kingaku20B"), False) * -1
                rowFhyo2_2("Fhyo2_2Kingaku20B") = 0D
            End If
        ElseIf Not NBool(rowFhyo2_2("Fhyo2_2Kingaku20BKbn")) Then
            ' 手入力の修正
            rowFhyo2_2("Fhyo2_2Kingaku20B") = 0D
        End If


        ' This repeats the column A split for column C.
        If Not NBool(rowFhyo2_2("Fhyo2_2Kingaku21CKbn")) Then

            rowFhyo2_2("Fhyo2_2Kingaku21C") = 0D
            If NDec(rowFhyo2_2("Fhyo2_2Kingaku20C"), False) < 0 Then
                rowFhyo2_2("Fhyo2_2Kingaku21C") = NDec(rowFhyo2_2("Fhyo2_2Kingaku20C"), False) * -1
                rowFhyo2_2("Fhyo2_2Kingaku20C") = 0D
            End If
        ElseIf Not NBool(rowFhyo2_2("Fhyo2_2Kingaku20CKbn")) Then
            ' 手入力の修正
            rowFhyo2_2("Fhyo2_2Kingaku20C") = 0D
        End If

        ' The D totals of rows 20 and 21 are taken after the negative split, so 20D never includes
        ' a negative column that was computed in this method.
        rowFhyo2_2("Fhyo2_2Kingaku20D") = NDec(rowFhyo2_2("Fhyo2_2Kingaku20A"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku20B"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku20C"), False)
        rowFhyo2_2("Fhyo2_2Kingaku21D") = NDec(rowFhyo2_2("Fhyo2_2Kingaku21A"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku21B"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku21C"), False)
        rowFhyo2_2("Fhyo2_2Kingaku22D") = NDec(rowFhyo2_2("Fhyo2_2Kingaku22A"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku22B"), False) + NDec(rowFhyo2_2("Fhyo2_2Kingaku22C"), False)

        ' Rounding to two decimals happens only after every use of the ratio. The stored ratio can
        ' therefore differ from the one used in rows 16 and 17, such as 66.66 stored against
        ' 66.666... used.
        rowFhyo2_2("KazeiUriageRate") = RoundDown(NDec(rowFhyo2_2("KazeiUriageRate"), False), 2)

        ' データセットの金額のチェック処理
        ds = DatasetLimitCheck(ds, "T_Shz8perFhyo2_2Ippan", 99999999999999D, -99999999999999D)

        ' The row is read again from the returned DataSet instead of reusing rowFhyo2_2. This
        ' keeps the final clamp on whatever DataSet is returned.
        Dim rowDest As DataRow = ds.Tables("T_Shz8perFhyo2_2Ippan").Rows(0)

        ' 課税売上割合：999.99%まで
        rowDest("KazeiUriageRate") = LimitCheck(rowDest("KazeiUriageRate"), 999.99D, -999.99D)

        ' The returned DataSet is the one produced by the limit check.
        Return ds

    End Function

#End Region


#End Region
End Class
