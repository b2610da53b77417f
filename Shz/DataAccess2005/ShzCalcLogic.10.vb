Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Data


Partial Public Class ShzCalcLogic


    ''' <summary>
    ''' Recalculates the schedule row in place and returns the same DataSet. Each table used must
    ''' hold at least one row, because only Rows(0) is read.
    ''' </summary>
    Public Function Shz8PerFuhyo2(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet

        ' The With block writes straight into this row object, so every change lands in ds itself,
        ' and the DataSet returned at the end carries the results.
        Dim fhyo2Row As DataRow = ds.Tables("T_Shz8perFhyo2Ippan").Rows(0)
        Dim komonsakiRow As DataRow = ds.Tables("M_CmmKomonsakiInfo").Rows(0)

        With fhyo2Row
            ' Kingaku1 and Kingaku8 are imported only when HojinKojinKbn is true and both V272
            ' tables exist. Otherwise both keep whatever the row already holds.
            If (ShzNullReplace.NBool(komonsakiRow.Item("HojinKojinKbn"))) Then
                If ds.Tables.Contains("T_ShzV272KazeiUriage") AndAlso ds.Tables.Contains("T_ShzV272KazeiShiire") Then
                    Dim uriageRow As DataRow = ds.Tables("T_ShzV272KazeiUriage").Rows(0)
                    Dim shiireRow As DataRow = ds.Tables("T_ShzV272KazeiShiire").Rows(0)
                    ' A set Kbn flag keeps the stored amount. The amount is only pulled from the
                    ' other tables when the flag is off.
                    If Not (ShzNullReplace.NBool(.Item("Fhyo2Kingaku1Kbn"))) Then
                        .Item("Fhyo2Kingaku1") = ShzNullReplace.NDec(uriageRow.Item("KazeiUriageKingaku17"))
                    End If
                    If Not (ShzNullReplace.NBool(.Item("Fhyo2Kingaku8Kbn"))) Then
                        ' Row 8 adds the two purchase columns. For example, 1,000,000 + 80,000
                        ' gives 1,080,000, which row 9 below uses.
                        .Item("Fhyo2Kingaku8") = ShzNullReplace.NDec(shiireRow.Item("KazeiShiireKingaku16")) + ShzNullReplace.NDec(shiireRow.Item("KazeiShiireKaribarai"))
                    End If
                End If
            End If

            ' NDec turns nulls into 0. A negative sum is floored to 0 next: 500 + (-800) + 0 gives
            ' -300, which becomes 0.
            .Item("Fhyo2Kingaku4") = ShzNullReplace.NDec(.Item("Fhyo2Kingaku1")) + ShzNullReplace.NDec(.Item("Fhyo2Kingaku2")) + ShzNullReplace.NDec(.Item("Fhyo2Kingaku3"))

            If ShzNullReplace.NDec(.Item("Fhyo2Kingaku4")) < 0 Then
                .Item("Fhyo2Kingaku4") = 0
            End If

            ' Row 5 copies the floored row 4, so row 7 cannot be pulled down by a negative row 4.
            ' For example, row 4 = 800 and row 6 = 200 give row 7 = 1,000.
            .Item("Fhyo2Kingaku5") = ShzNullReplace.NDec(.Item("Fhyo2Kingaku4"))

            .Item("Fhyo2Kingaku7") = ShzNullReplace.NDec(.Item("Fhyo2Kingaku5")) + ShzNullReplace.NDec(.Item("Fhyo2Kingaku6"))
            If ShzNullReplace.NDec(.Item("Fhyo2Kingaku7")) < 0 Then
                .Item("Fhyo2Kingaku7") = 0
            End If

            '課税売上割合(自動)
            If Not (ShzNullReplace.NBool(.Item("KazeiUriageRateKbn"))) Then
                ' A zero row 7 sets the rate to 0 rather than dividing by zero.
                If (ShzNullReplace.NDec(.Item("Fhyo2Kingaku7")) = 0) Then
                    .Item("KazeiUriageRate") = 0
                Else
                    ' For example, 800 / 1,000 * 100 gives 80.
                    .Item("KazeiUriageRate") = (ShzNullReplace.NDec(.Item("Fhyo2Kingaku4"))) / (ShzNullReplace.NDec(.Item("Fhyo2Kingaku7"))) * 100
                End If

                ' Because of operator precedence, Not binds only to the first comparison, so this
                ' reads (row 4 <> 0) And (row 7 = 0). This happens when a negative row 6 floors
                ' row 7 to 0, and it replaces the 0 set above with 100.
                If Not (ShzNullReplace.NDec(.Item("Fhyo2Kingaku4")) = 0) And (ShzNullReplace.NDec(.Item("Fhyo2Kingaku7")) = 0) Then
                    .Item("KazeiUriageRate") = 100
                End If
                ' The 0–100 clamp applies only to the automatic rate. A manually entered rate is
                ' limited only at the end, to ±999.99.
                If ShzNullReplace.NDec(.Item("KazeiUriageRate")) < 0 Then
                    .Item("KazeiUriageRate") = 0
                End If
                If ShzNullReplace.NDec(.Item("KazeiUriageRate")) > 100 Then
                    .Item("KazeiUriageRate") = 100
                End If
            End If

            ' Row 9 is recomputed from the row 8 value settled above unless its flag is set, so
            ' row 8 must be final before this point.
            If Not (ShzNullReplace.NBool(.Item("Fhyo2Kingaku9Kbn"))) Then
                ' For example, 1,080,000 * 6.3 / 108 gives 63,000.
                .Item("Fhyo2Kingaku9") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo2Kingaku8")) * 6.3D / 108, 0)
            End If

            ' Row 12 adds rows 9, 10 and 11, so it must come after row 9.
            .Item("Fhyo2Kingaku12") = ShzNullReplace.NDec(.Item("Fhyo2Kingaku9")) + ShzNullReplace.NDec(.Item("Fhyo2Kingaku10")) + ShzNullReplace.NDec(.Item("Fhyo2Kingaku11"))


            Dim shzds As New ShzDacCommon
            ' The same condition is tested at three points, and they must stay in step.
            Dim Shz8Per5Oku As Boolean = shzds.Is8Per5OkuOver(userContext, ds, ds, ds, ds)
            ' This test uses the untruncated rate, because truncation happens only near the end.
            ' When the test fails, row 13 becomes null, and NDec later reads it as 0.
            If (Not Shz8Per5Oku) AndAlso (ShzNullReplace.NDec(.Item("KazeiUriageRate")) >= 95) Then
                .Item("Fhyo2Kingaku13") = ShzNullReplace.NDec(.Item("Fhyo2Kingaku12"))
            Else
                .Item("Fhyo2Kingaku13") = DBNull.Value
            End If


            '按分フラグＯＮの場合、(13列-17列化)
            If ShzNullReplace.NBool(komonsakiRow.Item("ShirekojoAnbunKbn")) Then
                ' A nonzero JunzuruWariai replaces the computed rate. For example, 10,000 + 5,000
                ' * 80 / 100 gives 14,000.
                If (ShzNullReplace.NDec(komonsakiRow.Item("JunzuruWariai")) <> 0) Then
                    .Item("Fhyo2Kingaku16") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo2Kingaku14")) + (ShzNullReplace.NDec(.Item("Fhyo2Kingaku15")) * ShzNullReplace.NDec(komonsakiRow.Item("JunzuruWariai"))) / 100, 0)
                Else
                    .Item("Fhyo2Kingaku16") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo2Kingaku14")) + (ShzNullReplace.NDec(.Item("Fhyo2Kingaku15")) * ShzNullReplace.NDec(.Item("KazeiUriageRate"))) / 100, 0)
                End If
                ' Under itemised allocation, row 16 holds the result, so row 17 is cleared.
                .Item("Fhyo2Kingaku17") = DBNull.Value
            Else
                ' Under proportional allocation, rows 14–16 are cleared and row 17 is row 12 times
                ' the rate, truncated. For example, 63,000 * 80 / 100 gives 50,400.
                .Item("Fhyo2Kingaku14") = DBNull.Value
                .Item("Fhyo2Kingaku15") = DBNull.Value
                .Item("Fhyo2Kingaku16") = DBNull.Value
                .Item("Fhyo2Kingaku17") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo2Kingaku12")) * ShzNullReplace.NDec(.Item("KazeiUriageRate")) / 100, 0)
            End If

            ' This test runs after the allocation branch and overrides it, so full deduction
            ' leaves rows 14–17 all null.
            If (Not Shz8Per5Oku) AndAlso (ShzNullReplace.NDec(.Item("KazeiUriageRate")) >= 95) Then
                .Item("Fhyo2Kingaku14") = DBNull.Value
                .Item("Fhyo2Kingaku15") = DBNull.Value
                .Item("Fhyo2Kingaku16") = DBNull.Value
                .Item("Fhyo2Kingaku17") = DBNull.Value
            End If

            '合計
            If Not (ShzNullReplace.NBool(.Item("Fhyo2Kingaku20Kbn"))) Then 'トグル用（押さた場合、計算しない）
                ' Row 20 takes row 13, 16 or 17, chosen by the same full-deduction test and
                ' allocation flag, then adds rows 18 and 19.
                If (Not Shz8Per5Oku) AndAlso (ShzNullReplace.NDec(.Item("KazeiUriageRate")) >= 95) Then
                    .Item("Fhyo2Kingaku20") = ShzNullReplace.NDec(.Item("Fhyo2Kingaku13")) + ShzNullReplace.NDec(.Item("Fhyo2Kingaku18")) + ShzNullReplace.NDec(.Item("Fhyo2Kingaku19"))
                Else
                    If ShzNullReplace.NBool(komonsakiRow.Item("ShirekojoAnbunKbn")) Then
                        .Item("Fhyo2Kingaku20") = ShzNullReplace.NDec(.Item("Fhyo2Kingaku16")) + ShzNullReplace.NDec(.Item("Fhyo2Kingaku18")) + ShzNullReplace.NDec(.Item("Fhyo2Kingaku19"))
                    Else
                        .Item("Fhyo2Kingaku20") = ShzNullReplace.NDec(.Item("Fhyo2Kingaku17")) + ShzNullReplace.NDec(.Item("Fhyo2Kingaku18")) + ShzNullReplace.NDec(.Item("Fhyo2Kingaku19"))
                    End If
                End If
            End If

            ' When row 21 is automatic, it is reset to 0, and a negative row 20 moves into it as a
            ' positive amount. For example, row 20 = -500 gives row 21 = 500 and row 20 = 0.
            If Not (ShzNullReplace.NBool(.Item("Fhyo2Kingaku21Kbn"))) Then

                .Item("Fhyo2Kingaku21") = 0D

                If ShzNullReplace.NDec(.Item("Fhyo2Kingaku20")) < 0 Then
                    .Item("Fhyo2Kingaku21") = ShzNullReplace.NDec(.Item("Fhyo2Kingaku20")) * -1
                    .Item("Fhyo2Kingaku20") = 0D
                End If

            Else

                ' If row 21 is manual and row 20 is automatic, row 20 is forced to 0. If both are
                ' manual, neither is touched.
                If Not (ShzNullReplace.NBool(.Item("Fhyo2Kingaku20Kbn"))) Then
                    .Item("Fhyo2Kingaku20") = 0D
                End If

            End If

            ' The rate is truncated to two decimals only after every use, so 80.559 is stored as
            ' 80.55.
            .Item("KazeiUriageRate") = Math.RoundDown(ShzNullReplace.NDec(.Item("KazeiUriageRate")), 2)

        End With

        ' Every amount is limited to 14 digits.
        ds = DatasetLimitCheck(ds, "T_Shz8perFhyo2Ippan", 99999999999999D, -99999999999999D)

        ' The row is read again from the ds that DatasetLimitCheck returned, not from fhyo2Row.
        ' The rate then gets its own ±999.99 bound after the 14-digit bound on the amounts.
        With ds.Tables("T_Shz8perFhyo2Ippan").Rows(0)
            .Item("KazeiUriageRate") = LimitCheck(.Item("KazeiUriageRate"), 999.99D, -999.99D)
        End With

        ' Returns the same DataSet the caller passed in, now holding the updated row.
        Return ds

    End Function

End Class
