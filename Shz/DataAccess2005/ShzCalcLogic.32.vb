' Fills the calculated cells of the single row in T_Shz10PerT05x01x from amounts already in that
' row. Any cell whose matching Kbn flag is set is skipped, so its held value survives. The code
' first picks a return-form row to read the taxable period from, then derives the period cells,
' the three sales ratios, the ratio-based amounts and their totals. The ratios must be filled
' before the Kingaku6 and Kingaku7 lines, because those read the ratio columns back out of the
' row. Limit checks on the whole table and on the ratios run last.
Imports Jalnorex.Ixvorio.Framework.Library

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005

Imports Jalnorex.Ixvorio.Framework.DataAccess

Partial Public Class ShzCalcLogic

#Region "消費税集計表10%対象隙間充填用関数"
    '''**********************************************************************
    ''' <summary>
    ''' --11,13  課税売上割合5% = M4/M3
    ''' </summary>
    ''' <param name="userContext"> </param>
    ''' <param name="ds">      </param>
    '''**********************************************************************
    Public Function Shz10PerT05x01x(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet

        ' Without this table there is nothing to fill, so the DataSet goes back unchanged; the
        ' same happens when the KeigenTokurei5_1Kbn flag in T_ShzBase is off. Each table read
        ' below with Rows(0) must hold at least one row.
        If ds.Tables.Contains("T_Shz10PerT05x01x") = False Then
            Return ds
        End If

        Dim rowShzBase As DataRow = ds.Tables("T_ShzBase").Rows(0)
        If Not ShzNullReplace.NBool(rowShzBase("KeigenTokurei5_1Kbn")) Then
            Return ds
        End If

        Dim row As DataRow = ds.Tables("T_Shz10PerT05x01x").Rows(0)
        Dim rowKOmonsakiInfo As DataRow = ds.Tables("M_CmmKomonsakiInfo").Rows(0)

        '控えデータから計算を行う
        Dim rowTokuteiKaso As DataRow
        ' The period source depends on two codes. Form code "6" reads the T_ShzVR051 tables and
        ' any other value reads the T_Shz10Per tables; within either pair, KazeiKbn "1" picks the
        ' Kani table and any other value picks the Ippan table.
        If rowShzBase("ShinkokushoYoshikiKbn").Equals("6") Then
            'VR08改
            If ShzNullReplace.NStr(rowKOmonsakiInfo("KazeiKbn"), False) = "1" Then
                rowTokuteiKaso = ds.Tables("T_ShzVR051ShinkokushoKani").Rows(0)
            Else
                rowTokuteiKaso = ds.Tables("T_ShzVR051ShinkokushoIppan").Rows(0)
            End If
        Else
            'VR06
            If ShzNullReplace.NStr(rowKOmonsakiInfo("KazeiKbn"), False) = "1" Then
                rowTokuteiKaso = ds.Tables("T_Shz10PerShinkokushoKani").Rows(0)
            Else
                rowTokuteiKaso = ds.Tables("T_Shz10PerShinkokushoIppan").Rows(0)
            End If
        End If

        Dim FromKazeiKikan As Object = rowTokuteiKaso("FromKazeiKikan")
        Dim ToKazeiKikan As Object = rowTokuteiKaso("ToKazeiKikan")

        Dim isKazeiKikanAfterInvoiceNotMenjo As Boolean = False

        ' The flag is set when either helper returns exactly its boundary date. When set, both
        ' period cells not held by their Kbn flag are cleared to DBNull instead of getting the
        ' helper results.
        If LimitCheck_ToDate(FromKazeiKikan, New Date(2023, 10, 1)) = New Date(2023, 10, 1) OrElse LimitCheck_FromDate(ToKazeiKikan, New Date(2019, 9, 30)) = New Date(2019, 9, 30) Then
            isKazeiKikanAfterInvoiceNotMenjo = True
        End If

        '任意入力項目（固定区分なし）
        If Not ShzNullReplace.NBool(row("FromTaishoKikanKbn")) Then
            row("FromTaishoKikan") = IIf(isKazeiKikanAfterInvoiceNotMenjo, DBNull.Value, LimitCheck_FromDate(FromKazeiKikan, New Date(2019, 10, 1)))
        End If
        If Not ShzNullReplace.NBool(row("ToTaishoKikanKbn")) Then
            row("ToTaishoKikan") = IIf(isKazeiKikanAfterInvoiceNotMenjo, DBNull.Value, LimitCheck_ToDate(ToKazeiKikan, New Date(2023, 9, 30)))
        End If

        '課税売上割合(5%)

        If Not ShzNullReplace.NBool(row("KazeiUriageRate5_1Kbn")) Then
            '分母が０以下の場合は100とする
            If ShzNullReplace.NDec(row("Kingaku3_1"), False) <= 0 Then
                If ShzNullReplace.NDec(row("Kingaku4_1"), False) <= 0 Then
                    row("KazeiUriageRate5_1") = 0D
                Else
                    row("KazeiUriageRate5_1") = 100D
                End If
            ElseIf ShzNullReplace.NDec(row("Kingaku4_1"), False) < 0 Then
                row("KazeiUriageRate5_1") = 0D
            Else
                ' Worked case: Kingaku4_1 of 300 over Kingaku3_1 of 400 gives 75, which
                ' RoundFrom0To100 receives. A denominator of zero or less gives 100 when the
                ' numerator is positive and 0 otherwise. A negative numerator gives 0. So the
                ' division only runs with a positive denominator.
                row("KazeiUriageRate5_1") = RoundFrom0To100(ShzNullReplace.NDec(row("Kingaku4_1"), False) / ShzNullReplace.NDec(row("Kingaku3_1"), False) * 100)
            End If
        End If
        ' The second and third ratios follow the same rules as the first, each from its own
        ' Kingaku3 and Kingaku4 column pair.
        If Not ShzNullReplace.NBool(row("KazeiUriageRate5_2Kbn")) Then
            '分母が０の場合は100とする
            If ShzNullReplace.NDec(row("Kingaku3_2"), False) <= 0 Then
                If ShzNullReplace.NDec(row("Kingaku4_2"), False) <= 0 Then
                    row("KazeiUriageRate5_2") = 0D
                Else
                    row("KazeiUriageRate5_2") = 100D
                End If
            ElseIf ShzNullReplace.NDec(row("Kingaku4_2"), False) < 0 Then
                row("KazeiUriageRate5_2") = 0D
            Else
                row("KazeiUriageRate5_2") = RoundFrom0To100(ShzNullReplace.NDec(row("Kingaku4_2"), False) / ShzNullReplace.NDec(row("Kingaku3_2"), False) * 100)
            End If
        End If
        If Not ShzNullReplace.NBool(row("KazeiUriageRate5_3Kbn")) Then
            '分母が０の場合は100とする
            If ShzNullReplace.NDec(row("Kingaku3_3"), False) <= 0 Then
                If ShzNullReplace.NDec(row("Kingaku4_3"), False) <= 0 Then
                    row("KazeiUriageRate5_3") = 0D
                Else
                    row("KazeiUriageRate5_3") = 100D
                End If
            ElseIf ShzNullReplace.NDec(row("Kingaku4_3"), False) < 0 Then
                row("KazeiUriageRate5_3") = 0D
            Else
                row("KazeiUriageRate5_3") = RoundFrom0To100(ShzNullReplace.NDec(row("Kingaku4_3"), False) / ShzNullReplace.NDec(row("Kingaku3_3"), False) * 100)
            End If
        End If

        If Not ShzNullReplace.NBool(row("Kingaku6_1Kbn")) Then
            ' This is the part of Kingaku1 covered by the ratio, taken out of a 108 basis: a
            ' Kingaku1_1 of 1,080,000 at a ratio of 50 gives 540,000, then 540,000 × 100 / 108 =
            ' 500,000. The ratio read here has not yet been cut to a whole number; that happens at
            ' the end.
            row("Kingaku6_1") = Math.RoundDown(ShzNullReplace.NDec(row("Kingaku1_1"), False) * ShzNullReplace.NDec(row("KazeiUriageRate5_1"), False) / 100 * 100 / 108, 0)
        End If
        If Not ShzNullReplace.NBool(row("Kingaku6_2Kbn")) Then
            row("Kingaku6_2") = Math.RoundDown(ShzNullReplace.NDec(row("Kingaku1_2"), False) * ShzNullReplace.NDec(row("KazeiUriageRate5_2"), False) / 100 * 100 / 108, 0)
        End If
        If Not ShzNullReplace.NBool(row("Kingaku6_3Kbn")) Then
            row("Kingaku6_3") = Math.RoundDown(ShzNullReplace.NDec(row("Kingaku1_3"), False) * ShzNullReplace.NDec(row("KazeiUriageRate5_3"), False) / 100 * 100 / 108, 0)
        End If
        ' Totals are rewritten on every call with no Kbn check, so they always match their three
        ' parts, whether those parts are held or computed.
        row("Kingaku6") = ShzNullReplace.NDec(row("Kingaku6_1"), False) + ShzNullReplace.NDec(row("Kingaku6_2"), False) + ShzNullReplace.NDec(row("Kingaku6_3"), False)

        If Not ShzNullReplace.NBool(row("Kingaku7_1Kbn")) Then
            ' This is the remaining part of Kingaku1, taken out of a 110 basis: a Kingaku1_1 of
            ' 1,100,000 at a ratio of 50 leaves 550,000, and 550,000 × 100 / 110 = 500,000.
            row("Kingaku7_1") = Math.RoundDown((ShzNullReplace.NDec(row("Kingaku1_1"), False) - ShzNullReplace.NDec(row("Kingaku1_1"), False) * ShzNullReplace.NDec(row("KazeiUriageRate5_1"), False) / 100) * 100 / 110, 0)
        End If
        If Not ShzNullReplace.NBool(row("Kingaku7_2Kbn")) Then
            row("Kingaku7_2") = Math.RoundDown((ShzNullReplace.NDec(row("Kingaku1_2"), False) - ShzNullReplace.NDec(row("Kingaku1_2"), False) * ShzNullReplace.NDec(row("KazeiUriageRate5_2"), False) / 100) * 100 / 110, 0)
        End If
        If Not ShzNullReplace.NBool(row("Kingaku7_3Kbn")) Then
            row("Kingaku7_3") = Math.RoundDown((ShzNullReplace.NDec(row("Kingaku1_3"), False) - ShzNullReplace.NDec(row("Kingaku1_3"), False) * ShzNullReplace.NDec(row("KazeiUriageRate5_3"), False) / 100) * 100 / 110, 0)
        End If
        row("Kingaku7") = ShzNullReplace.NDec(row("Kingaku7_1"), False) + ShzNullReplace.NDec(row("Kingaku7_2"), False) + ShzNullReplace.NDec(row("Kingaku7_3"), False)

        ' Kingaku8 and Kingaku9 are only read here, so whatever the row already holds in them is
        ' added to the computed totals.
        row("Kingaku10") = ShzNullReplace.NDec(row("Kingaku6"), False) + ShzNullReplace.NDec(row("Kingaku8"), False)
        row("Kingaku11") = ShzNullReplace.NDec(row("Kingaku7"), False) + ShzNullReplace.NDec(row("Kingaku9"), False)


        ' DatasetLimitCheck returns the DataSet to keep using, so the old row reference is dropped
        ' and the row is fetched again from that result.
        row = Nothing

        'オーバーフローチェック
        ds = DatasetLimitCheck(ds, "T_Shz10PerT05x01x", 99999999999999D, -99999999999999D)

        row = ds.Tables("T_Shz10PerT05x01x").Rows(0)

        ' The ratios are cut to whole numbers only after the amounts above have used them at full
        ' precision. They are then held within plus or minus 999.
        row("KazeiUriageRate5_1") = Math.RoundDown(ShzNullReplace.NDec(row("KazeiUriageRate5_1"), False), 0)
        row("KazeiUriageRate5_2") = Math.RoundDown(ShzNullReplace.NDec(row("KazeiUriageRate5_2"), False), 0)
        row("KazeiUriageRate5_3") = Math.RoundDown(ShzNullReplace.NDec(row("KazeiUriageRate5_3"), False), 0)

        '各フィールドで許容されている値より大きい場合はオーバーフローを回避する為に
        '許容されている最大値にする
        row("KazeiUriageRate5_1") = LimitCheck(row("KazeiUriageRate5_1"), 999D, -999D)
        row("KazeiUriageRate5_2") = LimitCheck(row("KazeiUriageRate5_2"), 999D, -999D)
        row("KazeiUriageRate5_3") = LimitCheck(row("KazeiUriageRate5_3"), 999D, -999D)

        row = Nothing

        Return ds
    End Function
#End Region


End Class
