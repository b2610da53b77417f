Imports Jalnorex.Ixvorio.Framework.Library.Math
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzNullReplace

Partial Public Class ShzCalcLogic

    ''' <summary>
    ''' 付表1-1（一般）の計算を行う
    ''' </summary>
    ''' <param name="userContext">コンテキスト情報</param>
    ''' <param name="ds">付表1-1（一般）、付表1-2（一般）、付表2-1（一般）等の各テーブル</param>
    ''' <returns></returns>
    Public Function Shz10PerFuhyo11Ippan(ByVal userContext As Framework.Data.UserContextData, _
                                 ByVal ds As DataSet) As DataSet

        '入力部 付表1-1（一般）が存在しない場合、処理を終了する。
        If Not ds.Tables.Contains("T_Shz10PerFhyo1_1Ippan") Then
            ' Returns the dataset unchanged when this sheet's table is absent. Every other
            ' table read below must exist and hold at least one row, because Rows(0) throws on
            ' an empty table.
            Return ds
        End If

        '入力部 各テーブルの取得
        '付表1-1（一般）
        Dim sFuhyo11Ippan As DataRow = ds.Tables("T_Shz10PerFhyo1_1Ippan").Rows(0)
        '申告書基本情報
        Dim sBase As DataRow = ds.Tables("T_ShzBase").Rows(0)
        '付表1-2（一般）
        Dim sFuhyo112Ippan As DataRow = ds.Tables("T_Shz10PerFhyo1_2Ippan").Rows(0)
        ' These rows supply the 1_1D and 1_1E amounts when special case 5_1 or 5_2 is flagged.
        ' Both are fetched whatever the flags say.
        Dim sFuhyo1101X As DataRow = ds.Tables("T_Shz10PerT05x01x").Rows(0)
        Dim sFuhyo1102X As DataRow = ds.Tables("T_Shz10PerT05x02x").Rows(0)
        '顧問先情報
        Dim mKomono As DataRow = ds.Tables("M_CmmKomonsakiInfo").Rows(0)
        '申告書（一般）
        Dim sShinkokushoIppan As DataRow
        '付表2-1（一般）
        Dim sFuhyo2_1Ippan As DataRow

        '申告書様式区分で処理を分ける
        If sBase.Item("ShinkokushoYoshikiKbn").Equals("5") Then
            ' Form code 5 and code 6 each read appendix 2-1 from their own table, and code 6
            ' also reads its own return table. Code 5 shares the return table with the default
            ' branch.
            sFuhyo2_1Ippan = ds.Tables("T_ShzVR030Fhyo2_1Ippan").Rows(0)
            ' sShinkokushoIppan is read only at the end, where its ShinkokushoKbn decides whether
            ' a negative 16F is clamped to zero.
            sShinkokushoIppan = ds.Tables("T_Shz10PerShinkokushoIppan").Rows(0)
        ElseIf sBase.Item("ShinkokushoYoshikiKbn").Equals("6") Then
            sFuhyo2_1Ippan = ds.Tables("T_ShzVR051Fhyo2_1Ippan").Rows(0)
            sShinkokushoIppan = ds.Tables("T_ShzVR051ShinkokushoIppan").Rows(0)
        Else
            ' Any other code lands here. A code stored as a non-string value also lands here,
            ' because Equals compares it with the string "5" or "6" and gets False.
            sFuhyo2_1Ippan = ds.Tables("T_Shz10PerFhyo2_1Ippan").Rows(0)
            sShinkokushoIppan = ds.Tables("T_Shz10PerShinkokushoIppan").Rows(0)
        End If

        ' This row is assigned and read only inside the sales-copy branch below.
        Dim mKazeiUriage As DataRow

        ' Every .Item inside this block is a column of the appendix 1-1 row. Later steps read
        ' cells written by earlier ones, so the blocks must keep their order: 2D reads 1D, amount
        ' 7 reads amounts 4 to 6, amounts 8 and 9 read 2, 3 and 7, and amounts 11 and 12 read 8
        ' and 9.
        With sFuhyo11Ippan

            ' The sales copy runs only when HojinKojinKbn is true and T_Shz10PerKazeiUriage
            ' exists. That test also gates the code-6 branch, even though that branch reads
            ' T_ShzVR060KazeiUriage instead.
            If NBool(mKomono.Item("HojinKojinKbn")) = True _
                AndAlso ds.Tables.Contains("T_Shz10PerKazeiUriage") Then

                mKazeiUriage = Nothing
                ' Code 6 and above read the other sales table, whose columns sit one number
                ' lower: 11 and 12 instead of 12 and 13.
                If NStr(sBase.Item("ShinkokushoYoshikiKbn"), False) < "6" Then

                    mKazeiUriage = ds.Tables("T_Shz10PerKazeiUriage").Rows(0)
                    'Ⓓの区分が無い場合、金額反映する
                    If NBool(.Item("Fhyo1_1Kingaku1_1DKbn")) = False Then
                        .Item("Fhyo1_1Kingaku1_1D") = _
                            NDec(mKazeiUriage.Item("KazeiUriageKingaku12"), False)
                    End If
                    'Ⓔの区分が無い場合、金額反映する
                    If NBool(.Item("Fhyo1_1Kingaku1_1EKbn")) = False Then
                        .Item("Fhyo1_1Kingaku1_1E") = _
                            NDec(mKazeiUriage.Item("KazeiUriageKingaku13"), False)
                    End If
                Else
                    ' The test above compares strings, not numbers, so the codes are ordered by
                    ' character.
                    mKazeiUriage = ds.Tables("T_ShzVR060KazeiUriage").Rows(0)

                    'Ⓓの区分が無い場合、金額反映する
                    If NBool(.Item("Fhyo1_1Kingaku1_1DKbn")) = False Then
                        .Item("Fhyo1_1Kingaku1_1D") = NDec(mKazeiUriage.Item("KazeiUriageKingaku11"), False)
                    End If
                    'Ⓔの区分が無い場合、金額反映する
                    If NBool(.Item("Fhyo1_1Kingaku1_1EKbn")) = False Then
                        .Item("Fhyo1_1Kingaku1_1E") = NDec(mKazeiUriage.Item("KazeiUriageKingaku12"), False)
                    End If
                End If

            End If

            ' The blocks below run after the sales copy above. When a special-case flag is set
            ' they overwrite D and E, and if both flags are set the 5_2 values win.
            .Item("Fhyo1_1Kingaku1_1X") = NDec(sFuhyo112Ippan.Item("Fhyo1_2Kingaku1_1X"), False)

            'Ⓓの区分が無い場合、金額反映する
            If NBool(.Item("Fhyo1_1Kingaku1_1DKbn")) = False Then
                ' A true Kbn column means the stored value is kept as entered, so every copy
                ' and calculation for that cell is skipped.
                If NBool(sBase.Item("KeigenTokurei5_1Kbn")) = True Then
                    ' Special case 5_1 takes D from Kingaku10 and E from Kingaku11 of its row.
                    ' Special case 5_2 takes D from Kingaku12 and E from Kingaku13 of its row.
                    .Item("Fhyo1_1Kingaku1_1D") = NDec(sFuhyo1101X.Item("Kingaku10"), False)
                End If
                If NBool(sBase.Item("KeigenTokurei5_2Kbn")) = True Then
                    .Item("Fhyo1_1Kingaku1_1D") = NDec(sFuhyo1102X.Item("Kingaku12"), False)
                End If
            End If

            'Ⓔの区分が無い場合、金額反映する
            If NBool(.Item("Fhyo1_1Kingaku1_1EKbn")) = False Then
                If NBool(sBase.Item("KeigenTokurei5_1Kbn")) = True Then
                    .Item("Fhyo1_1Kingaku1_1E") = NDec(sFuhyo1101X.Item("Kingaku11"), False)
                End If
                If NBool(sBase.Item("KeigenTokurei5_2Kbn")) = True Then
                    .Item("Fhyo1_1Kingaku1_1E") = NDec(sFuhyo1102X.Item("Kingaku13"), False)
                End If
            End If

            '合計（Ⓕ＝Ⓧ＋Ⓓ＋Ⓔ）
            .Item("Fhyo1_1Kingaku1_1F") = NDec(.Item("Fhyo1_1Kingaku1_1X"), False) + _
                NDec(.Item("Fhyo1_1Kingaku1_1D"), False) + _
                NDec(.Item("Fhyo1_1Kingaku1_1E"), False)

            ' Amount 1_2 has no D column, so its F total is X plus E only.
            .Item("Fhyo1_1Kingaku1_2X") = NDec(sFuhyo112Ippan.Item("Fhyo1_2Kingaku1_2X"), False)
            If NBool(.Item("Fhyo1_1Kingaku1_2EKbn")) = False Then
                ' For code 6 the E amount comes from column 13E of appendix 2-1, and for all
                ' other codes from column 11E.
                If sBase.Item("ShinkokushoYoshikiKbn").Equals("6") Then
                    .Item("Fhyo1_1Kingaku1_2E") = NDec(sFuhyo2_1Ippan.Item("Fhyo2_1Kingaku13E"), False)
                Else
                    .Item("Fhyo1_1Kingaku1_2E") = NDec(sFuhyo2_1Ippan.Item("Fhyo2_1Kingaku11E"), False)
                End If
            End If

            .Item("Fhyo1_1Kingaku1_2F") = NDec(.Item("Fhyo1_1Kingaku1_2X"), False) + _
                NDec(.Item("Fhyo1_1Kingaku1_2E"), False)

            '千円未満切捨て
            .Item("Fhyo1_1Kingaku1X") = RoundDown(NDec(sFuhyo112Ippan.Item("Fhyo1_2Kingaku1X"), False), -3)
            ' With the flag clear, the D total for amount 1 is the 1_1D cell truncated to
            ' thousands, for example 1,234,567 becomes 1,234,000.
            If NBool(.Item("Fhyo1_1Kingaku1DKbn")) = False Then
                .Item("Fhyo1_1Kingaku1D") = RoundDown(NDec(.Item("Fhyo1_1Kingaku1_1D"), False), -3)
            Else
                ' With the flag set, the stored 1D is not replaced, but it is still truncated to
                ' thousands in place, so an entered 1,234,567 is saved back as 1,234,000.
                .Item("Fhyo1_1Kingaku1D") = RoundDown(NDec(.Item("Fhyo1_1Kingaku1D"), False), -3)
            End If

            If NBool(.Item("Fhyo1_1Kingaku1EKbn")) = False Then
                ' E combines both sub-lines before truncating, for example 1,234,567 + 10,500
                ' = 1,245,067, which becomes 1,245,000.
                .Item("Fhyo1_1Kingaku1E") = RoundDown(NDec(.Item("Fhyo1_1Kingaku1_1E"), False) + _
                                                      NDec(.Item("Fhyo1_1Kingaku1_2E"), False), -3)
            Else
                ' An entered E total gets the same in-place truncation.
                .Item("Fhyo1_1Kingaku1E") = RoundDown(NDec(.Item("Fhyo1_1Kingaku1E"), False), -3)
            End If

            ' Each addend was truncated to thousands just above, so for non-negative amounts the
            ' outer RoundDown leaves their sum unchanged. The total is built from the truncated
            ' values, not from the 1_1 and 1_2 cells.
            .Item("Fhyo1_1Kingaku1F") = RoundDown(NDec(.Item("Fhyo1_1Kingaku1X"), False) + _
                                                  NDec(.Item("Fhyo1_1Kingaku1D"), False) + _
                                                  NDec(.Item("Fhyo1_1Kingaku1E"), False), -3)

            ' 2X is copied from appendix 1-2 as it is, not recomputed from 1X.
            .Item("Fhyo1_1Kingaku2X") = NDec(sFuhyo112Ippan.Item("Fhyo1_2Kingaku2X"), False)
            If NBool(.Item("Fhyo1_1Kingaku2DKbn")) = False Then
                ' This reads the truncated 1D, so it must follow the truncation above. The result
                ' is cut to whole units, for example 1,234,000 * 6.24 / 100 = 77,001.6, which
                ' becomes 77,001.
                .Item("Fhyo1_1Kingaku2D") = RoundDown(NDec(.Item("Fhyo1_1Kingaku1D"), False) * 6.24D / 100, 0)
            End If
            ' Like 2D, this reads the truncated 1E total, not the 1_1E cell.
            If NBool(.Item("Fhyo1_1Kingaku2EKbn")) = False Then
                ' For example 1,235,000 * 7.8 / 100 = 96,330.
                .Item("Fhyo1_1Kingaku2E") = RoundDown(NDec(.Item("Fhyo1_1Kingaku1E"), False) * 7.8D / 100, 0)
            End If
            .Item("Fhyo1_1Kingaku2F") = NDec(.Item("Fhyo1_1Kingaku2X"), False) + _
                NDec(.Item("Fhyo1_1Kingaku2D"), False) + _
                NDec(.Item("Fhyo1_1Kingaku2E"), False)

            .Item("Fhyo1_1Kingaku3X") = NDec(sFuhyo112Ippan.Item("Fhyo1_2Kingaku3X"), False)
            ' Amount 3 sums two adjacent appendix 2-1 columns whose numbers shift with the form
            ' code: 24 and 25 by default, 25 and 26 for code 5, and 27 and 28 for code 6. These
            ' branches must stay in step with the table chosen for sFuhyo2_1Ippan at the top.
            If NBool(.Item("Fhyo1_1Kingaku3DKbn")) = False Then
                If sBase.Item("ShinkokushoYoshikiKbn").Equals("5") Then
                    .Item("Fhyo1_1Kingaku3D") = NDec(sFuhyo2_1Ippan.Item("Fhyo2_1Kingaku25D"), False) + _
                    NDec(sFuhyo2_1Ippan.Item("Fhyo2_1Kingaku26D"), False)
                ElseIf sBase.Item("ShinkokushoYoshikiKbn").Equals("6") Then
                    .Item("Fhyo1_1Kingaku3D") = NDec(sFuhyo2_1Ippan.Item("Fhyo2_1Kingaku27D"), False) + _
                    NDec(sFuhyo2_1Ippan.Item("Fhyo2_1Kingaku28D"), False)
                Else
                    .Item("Fhyo1_1Kingaku3D") = NDec(sFuhyo2_1Ippan.Item("Fhyo2_1Kingaku24D"), False) + _
                    NDec(sFuhyo2_1Ippan.Item("Fhyo2_1Kingaku25D"), False)
                End If
            End If
            ' The E cell uses the same column pairs as D, with the E suffix.
            If NBool(.Item("Fhyo1_1Kingaku3EKbn")) = False Then
                If sBase.Item("ShinkokushoYoshikiKbn").Equals("5") Then
                    .Item("Fhyo1_1Kingaku3E") = NDec(sFuhyo2_1Ippan.Item("Fhyo2_1Kingaku25E"), False) + _
                    NDec(sFuhyo2_1Ippan.Item("Fhyo2_1Kingaku26E"), False)
                ElseIf sBase.Item("ShinkokushoYoshikiKbn").Equals("6") Then
                    .Item("Fhyo1_1Kingaku3E") = NDec(sFuhyo2_1Ippan.Item("Fhyo2_1Kingaku27E"), False) + _
                    NDec(sFuhyo2_1Ippan.Item("Fhyo2_1Kingaku28E"), False)
                Else
                    .Item("Fhyo1_1Kingaku3E") = NDec(sFuhyo2_1Ippan.Item("Fhyo2_1Kingaku24E"), False) + _
                    NDec(sFuhyo2_1Ippan.Item("Fhyo2_1Kingaku25E"), False)
                End If
            End If
            .Item("Fhyo1_1Kingaku3F") = NDec(.Item("Fhyo1_1Kingaku3X"), False) + _
                NDec(.Item("Fhyo1_1Kingaku3D"), False) + _
                NDec(.Item("Fhyo1_1Kingaku3E"), False)

            .Item("Fhyo1_1Kingaku4X") = NDec(sFuhyo112Ippan.Item("Fhyo1_2Kingaku4X"), False)
            ' Amount 4 takes a single appendix 2-1 column, numbered one below the first of amount
            ' 3's pair: 23 by default, 24 for code 5 and 26 for code 6.
            If NBool(.Item("Fhyo1_1Kingaku4DKbn")) = False Then
                If sBase.Item("ShinkokushoYoshikiKbn").Equals("5") Then
                    .Item("Fhyo1_1Kingaku4D") = NDec(sFuhyo2_1Ippan.Item("Fhyo2_1Kingaku24D"), False)
                ElseIf sBase.Item("ShinkokushoYoshikiKbn").Equals("6") Then
                    .Item("Fhyo1_1Kingaku4D") = NDec(sFuhyo2_1Ippan.Item("Fhyo2_1Kingaku26D"), False)
                Else
                    .Item("Fhyo1_1Kingaku4D") = NDec(sFuhyo2_1Ippan.Item("Fhyo2_1Kingaku23D"), False)
                End If
            End If
            ' The E cell uses the same column per code, with the E suffix.
            If NBool(.Item("Fhyo1_1Kingaku4EKbn")) = False Then
                If sBase.Item("ShinkokushoYoshikiKbn").Equals("5") Then
                    .Item("Fhyo1_1Kingaku4E") = NDec(sFuhyo2_1Ippan.Item("Fhyo2_1Kingaku24E"), False)
                ElseIf sBase.Item("ShinkokushoYoshikiKbn").Equals("6") Then
                    .Item("Fhyo1_1Kingaku4E") = NDec(sFuhyo2_1Ippan.Item("Fhyo2_1Kingaku26E"), False)
                Else
                    .Item("Fhyo1_1Kingaku4E") = NDec(sFuhyo2_1Ippan.Item("Fhyo2_1Kingaku23E"), False)
                End If
            End If
            .Item("Fhyo1_1Kingaku4F") = NDec(.Item("Fhyo1_1Kingaku4X"), False) + _
                NDec(.Item("Fhyo1_1Kingaku4D"), False) + _
                NDec(.Item("Fhyo1_1Kingaku4E"), False)

            ' 5_1D and 5_1E are never written here, so this F total adds whatever those cells
            ' already hold.
            .Item("Fhyo1_1Kingaku5_1X") = NDec(sFuhyo112Ippan.Item("Fhyo1_2Kingaku5_1X"), False)
            .Item("Fhyo1_1Kingaku5_1F") = NDec(.Item("Fhyo1_1Kingaku5_1X"), False) + _
                NDec(.Item("Fhyo1_1Kingaku5_1D"), False) + _
                NDec(.Item("Fhyo1_1Kingaku5_1E"), False)
            ' Amount 5_2 has only X and E columns, so its F total leaves out D.
            .Item("Fhyo1_1Kingaku5_2X") = NDec(sFuhyo112Ippan.Item("Fhyo1_2Kingaku5_2X"), False)
            .Item("Fhyo1_1Kingaku5_2F") = NDec(.Item("Fhyo1_1Kingaku5_2X"), False) + _
                NDec(.Item("Fhyo1_1Kingaku5_2E"), False)

            .Item("Fhyo1_1Kingaku5X") = NDec(sFuhyo112Ippan.Item("Fhyo1_2Kingaku5X"), False)
            ' 5D comes from 5_1D alone, since 5_2 has no D column.
            If NBool(.Item("Fhyo1_1Kingaku5DKbn")) = False Then
                .Item("Fhyo1_1Kingaku5D") = NDec(.Item("Fhyo1_1Kingaku5_1D"), False)
            End If
            If NBool(.Item("Fhyo1_1Kingaku5EKbn")) = False Then
                ' 5E combines both sub-lines, for example 5_1E of 3,000 and 5_2E of 1,200 give
                ' 4,200.
                .Item("Fhyo1_1Kingaku5E") = NDec(.Item("Fhyo1_1Kingaku5_1E"), False) + _
                    NDec(.Item("Fhyo1_1Kingaku5_2E"), False)
            End If
            .Item("Fhyo1_1Kingaku5F") = NDec(.Item("Fhyo1_1Kingaku5X"), False) + _
                NDec(.Item("Fhyo1_1Kingaku5D"), False) + _
                NDec(.Item("Fhyo1_1Kingaku5E"), False)

            ' 6D and 6E are not written here, and 6F adds their stored values to 6X.
            .Item("Fhyo1_1Kingaku6X") = NDec(sFuhyo112Ippan.Item("Fhyo1_2Kingaku6X"), False)
            .Item("Fhyo1_1Kingaku6F") = NDec(.Item("Fhyo1_1Kingaku6X"), False) + _
                NDec(.Item("Fhyo1_1Kingaku6D"), False) + _
                NDec(.Item("Fhyo1_1Kingaku6E"), False)

            ' 7X is copied from appendix 1-2, not summed from 4X to 6X the way D and E are summed
            ' below.
            .Item("Fhyo1_1Kingaku7X") = NDec(sFuhyo112Ippan.Item("Fhyo1_2Kingaku7X"), False)
            ' Amount 7 is written with no Kbn flag, so an entered value in 7D or 7E is always
            ' replaced by the sum of amounts 4, 5 and 6.
            .Item("Fhyo1_1Kingaku7D") = NDec(.Item("Fhyo1_1Kingaku4D"), False) + _
                NDec(.Item("Fhyo1_1Kingaku5D"), False) + _
                NDec(.Item("Fhyo1_1Kingaku6D"), False)
            .Item("Fhyo1_1Kingaku7E") = NDec(.Item("Fhyo1_1Kingaku4E"), False) + _
                NDec(.Item("Fhyo1_1Kingaku5E"), False) + _
                NDec(.Item("Fhyo1_1Kingaku6E"), False)
            .Item("Fhyo1_1Kingaku7F") = NDec(.Item("Fhyo1_1Kingaku7X"), False) + _
                NDec(.Item("Fhyo1_1Kingaku7D"), False) + _
                NDec(.Item("Fhyo1_1Kingaku7E"), False)

            .Item("Fhyo1_1Kingaku8X") = NDec(sFuhyo112Ippan.Item("Fhyo1_2Kingaku8X"), False)
            ' Amount 8 is what remains when 7 exceeds 2 plus 3, and amount 9 is the reverse
            ' excess. Because 9D before clamping is the negative of 8D, at most one of them is
            ' above zero after clamping. For example, 7D of 50,000, 2D of 77,001 and 3D of 0 give
            ' 8D -27,001, which is clamped to 0, and 9D 27,001.
            .Item("Fhyo1_1Kingaku8D") = NDec(.Item("Fhyo1_1Kingaku7D"), False) - _
                NDec(.Item("Fhyo1_1Kingaku2D"), False) - _
                NDec(.Item("Fhyo1_1Kingaku3D"), False)
            'マイナスの場合、零を転記する。
            If NDec(.Item("Fhyo1_1Kingaku8D"), False) < 0 Then
                .Item("Fhyo1_1Kingaku8D") = 0D
            End If
            ' The E column is clamped apart from D, so a shortfall in one column does not offset
            ' the other.
            .Item("Fhyo1_1Kingaku8E") = NDec(.Item("Fhyo1_1Kingaku7E"), False) - _
                NDec(.Item("Fhyo1_1Kingaku2E"), False) - _
                NDec(.Item("Fhyo1_1Kingaku3E"), False)
            If NDec(.Item("Fhyo1_1Kingaku8E"), False) < 0 Then
                .Item("Fhyo1_1Kingaku8E") = 0D
            End If
            ' 8F adds the already-clamped cells rather than clamping a sum.
            .Item("Fhyo1_1Kingaku8F") = NDec(.Item("Fhyo1_1Kingaku8X"), False) + _
                NDec(.Item("Fhyo1_1Kingaku8D"), False) + _
                NDec(.Item("Fhyo1_1Kingaku8E"), False)

            .Item("Fhyo1_1Kingaku9X") = NDec(sFuhyo112Ippan.Item("Fhyo1_2Kingaku9X"), False)
            .Item("Fhyo1_1Kingaku9D") = NDec(.Item("Fhyo1_1Kingaku2D"), False) + _
                NDec(.Item("Fhyo1_1Kingaku3D"), False) - _
                NDec(.Item("Fhyo1_1Kingaku7D"), False)
            'マイナスの場合、零を転記する。
            If NDec(.Item("Fhyo1_1Kingaku9D"), False) < 0 Then
                .Item("Fhyo1_1Kingaku9D") = 0D
            End If
            .Item("Fhyo1_1Kingaku9E") = NDec(.Item("Fhyo1_1Kingaku2E"), False) + _
                NDec(.Item("Fhyo1_1Kingaku3E"), False) - _
                NDec(.Item("Fhyo1_1Kingaku7E"), False)
            If NDec(.Item("Fhyo1_1Kingaku9E"), False) < 0 Then
                .Item("Fhyo1_1Kingaku9E") = 0D
            End If
            .Item("Fhyo1_1Kingaku9F") = NDec(.Item("Fhyo1_1Kingaku9X"), False) + _
                NDec(.Item("Fhyo1_1Kingaku9D"), False) + _
                NDec(.Item("Fhyo1_1Kingaku9E"), False)

            ' 10F is not clamped, so it is negative when 8F exceeds 9F. No D or E cell is written
            ' for amount 10.
            .Item("Fhyo1_1Kingaku10F") = NDec(.Item("Fhyo1_1Kingaku9F"), False) - _
                NDec(.Item("Fhyo1_1Kingaku8F"), False)

            .Item("Fhyo1_1Kingaku11X") = NDec(sFuhyo112Ippan.Item("Fhyo1_2Kingaku11X"), False)
            .Item("Fhyo1_1Kingaku12X") = NDec(sFuhyo112Ippan.Item("Fhyo1_2Kingaku12X"), False)
            ' The two flags work together. With both clear, 11E and 12E are both computed from
            ' amounts 8 and 9. With only 12's flag set, 11E is set to zero instead of computed.
            ' With only 11's flag set, 12E is set to zero. With both set, neither cell is touched.
            If NBool(.Item("Fhyo1_1Kingaku11EKbn")) = False Then
                If NBool(.Item("Fhyo1_1Kingaku12EKbn")) = False Then
                    ' 11E is D plus E of amount 8, for example 0 + 40,000 = 40,000.
                    .Item("Fhyo1_1Kingaku11E") = NDec(.Item("Fhyo1_1Kingaku8D"), False) + _
                        NDec(.Item("Fhyo1_1Kingaku8E"), False)
                    .Item("Fhyo1_1Kingaku12E") = NDec(.Item("Fhyo1_1Kingaku9D"), False) + _
                        NDec(.Item("Fhyo1_1Kingaku9E"), False)
                Else
                    .Item("Fhyo1_1Kingaku11E") = 0D
                End If
            ElseIf NBool(.Item("Fhyo1_1Kingaku12EKbn")) = False Then
                .Item("Fhyo1_1Kingaku12E") = 0D
            End If
            ' Amounts 11 and 12 carry only X and E here, so each F total is X plus E.
            .Item("Fhyo1_1Kingaku11F") = NDec(.Item("Fhyo1_1Kingaku11X"), False) + _
                NDec(.Item("Fhyo1_1Kingaku11E"), False)
            .Item("Fhyo1_1Kingaku12F") = NDec(.Item("Fhyo1_1Kingaku12X"), False) + _
                NDec(.Item("Fhyo1_1Kingaku12E"), False)

            ' 13X to 15X are copied, but 13F below is computed from 12F and 11F rather than from
            ' 13X.
            .Item("Fhyo1_1Kingaku13X") = NDec(sFuhyo112Ippan.Item("Fhyo1_2Kingaku13X"), False)
            .Item("Fhyo1_1Kingaku14X") = NDec(sFuhyo112Ippan.Item("Fhyo1_2Kingaku14X"), False)
            .Item("Fhyo1_1Kingaku15X") = NDec(sFuhyo112Ippan.Item("Fhyo1_2Kingaku15X"), False)

            ' The hundreds truncation and the split between 14E and 15E apply only when the X
            ' cells of amounts 2 to 6 are all zero. Otherwise the else branch computes both 14E
            ' and 15E without truncation.
            If NDec(.Item("Fhyo1_1Kingaku2X"), False) = 0 _
                AndAlso NDec(.Item("Fhyo1_1Kingaku3X"), False) = 0 _
                AndAlso NDec(.Item("Fhyo1_1Kingaku4X"), False) = 0 _
                AndAlso NDec(.Item("Fhyo1_1Kingaku5X"), False) = 0 _
                AndAlso NDec(.Item("Fhyo1_1Kingaku6X"), False) = 0 Then
                ' A negative difference puts the shortfall into 14E, zeroes 15E and leaves 13E
                ' untruncated. For example, 11E of 300,000 and 12E of 100,000 give 13E -200,000
                ' and 14E 200,000 * 22 / 78 = 56,410.25, which is cut to 56,410.
                If NDec(.Item("Fhyo1_1Kingaku12E"), False) - NDec(.Item("Fhyo1_1Kingaku11E"), False) < 0 Then
                    .Item("Fhyo1_1Kingaku13E") = NDec(.Item("Fhyo1_1Kingaku12E"), False) - _
                        NDec(.Item("Fhyo1_1Kingaku11E"), False)
                    .Item("Fhyo1_1Kingaku14E") = RoundDown((NDec(.Item("Fhyo1_1Kingaku11E"), False) - _
                        NDec(.Item("Fhyo1_1Kingaku12E"), False)) * 22 / 78, 0)
                    .Item("Fhyo1_1Kingaku15E") = 0D
                    ' 13F is left untruncated here, like 13E in this branch.
                    .Item("Fhyo1_1Kingaku13F") = NDec(.Item("Fhyo1_1Kingaku12F"), False) - _
                        NDec(.Item("Fhyo1_1Kingaku11F"), False)
                Else
                    '百円未満切捨て
                    .Item("Fhyo1_1Kingaku13E") = RoundDown(NDec(.Item("Fhyo1_1Kingaku12E"), False) - _
                        NDec(.Item("Fhyo1_1Kingaku11E"), False), -2)
                    ' In this branch only 15E carries a value. For example, 12E of 500,000 minus
                    ' 11E of 123,456 is 376,544, truncated to 376,500, and then 15E = 376,500 * 22
                    ' / 78 = 106,192.3, which is cut to 106,192.
                    .Item("Fhyo1_1Kingaku14E") = 0D
                    ' This reads the already-truncated 13E, so it must stay after the line
                    ' above.
                    .Item("Fhyo1_1Kingaku15E") = RoundDown(NDec(.Item("Fhyo1_1Kingaku13E"), False) * 22 / 78, 0)
                    ' The F total is truncated to hundreds on its own, not built as X + E like
                    ' the other F totals.
                    .Item("Fhyo1_1Kingaku13F") = RoundDown(NDec(.Item("Fhyo1_1Kingaku12F"), False) - _
                        NDec(.Item("Fhyo1_1Kingaku11F"), False), -2)
                End If
            Else
                ' When any X amount from 2 to 6 is non-zero, the difference is stored untruncated
                ' and may be negative.
                .Item("Fhyo1_1Kingaku13E") = NDec(.Item("Fhyo1_1Kingaku12E"), False) - _
                    NDec(.Item("Fhyo1_1Kingaku11E"), False)
                ' 14E and 15E come from 11E and 12E separately, so both can be non-zero. For
                ' example, 11E of 78,000 gives 14E 22,000.
                .Item("Fhyo1_1Kingaku14E") = RoundDown(NDec(.Item("Fhyo1_1Kingaku11E"), False) * 22 / 78, 0)
                .Item("Fhyo1_1Kingaku15E") = RoundDown(NDec(.Item("Fhyo1_1Kingaku12E"), False) * 22 / 78, 0)
                .Item("Fhyo1_1Kingaku13F") = NDec(.Item("Fhyo1_1Kingaku12F"), False) - _
                    NDec(.Item("Fhyo1_1Kingaku11F"), False)
            End If

            ' 14F and 15F are X plus E whichever branch ran above.
            .Item("Fhyo1_1Kingaku14F") = NDec(.Item("Fhyo1_1Kingaku14X"), False) + _
                NDec(.Item("Fhyo1_1Kingaku14E"), False)
            .Item("Fhyo1_1Kingaku15F") = NDec(.Item("Fhyo1_1Kingaku15X"), False) + _
                NDec(.Item("Fhyo1_1Kingaku15E"), False)
            ' 16F goes negative when 14F exceeds 15F. Only the check below can reset it.
            .Item("Fhyo1_1Kingaku16F") = NDec(.Item("Fhyo1_1Kingaku15F"), False) - _
                NDec(.Item("Fhyo1_1Kingaku14F"), False)

            '申告区分により、マイナスの場合、零を転記する。
            Select Case NStr(sShinkokushoIppan.Item("ShinkokushoKbn"), False)
                ' Only return kinds 2 and 4 clamp a negative 16F to zero. Any other ShinkokushoKbn
                ' value keeps the negative result, which still has to pass the range check.
                Case "2", "4"
                    If NDec(.Item("Fhyo1_1Kingaku16F"), False) < 0 Then
                        .Item("Fhyo1_1Kingaku16F") = 0D
                    End If
            End Select

        End With

        ' Range checking covers the values written above, so it must stay after all the
        ' calculations. The allowed range is ±99,999,999,999,999.
        ds = DatasetLimitCheck(ds, "T_Shz10PerFhyo1_1Ippan",
                               99999999999999D,
                               -99999999999999D)

        ' The method returns what DatasetLimitCheck handed back.
        Return ds

    End Function


End Class
