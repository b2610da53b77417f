Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzNullReplace

Partial Public Class ShzCalcLogic

#Region "10%内訳書"
    Public Function Shz10PerFuhyo12Ippan(ByVal userContext As UserContextData, ByVal ds As System.Data.DataSet) As System.Data.DataSet

        ' Without the breakdown table the data set comes back untouched. Past this point, each
        ' table read below must have at least one row, because Rows(0) fails on an empty
        ' table.
        If ds.Tables.Contains("T_Shz10PerFhyo1_2Ippan") = False Then
            Return ds
        End If

        ' Only the first row of the breakdown table is read and written. Any further rows are left
        ' untouched.
        Dim dr10PerFhyo12 As System.Data.DataRow = ds.Tables("T_Shz10PerFhyo1_2Ippan").Rows(0)


        ' T_ShzBase and M_CmmKomonsakiInfo are read without a Contains check, so both tables must
        ' be present whenever the breakdown table is.
        Dim drShzBase As System.Data.DataRow = ds.Tables("T_ShzBase").Rows(0)
        Dim drFhyo2_2 As System.Data.DataRow
        '*** 090831 課税標準額等の内訳書対応 ***
        Dim drKomonsakiInfo As System.Data.DataRow = ds.Tables("M_CmmKomonsakiInfo").Rows(0)
        '30条の明細書用
        If (drShzBase("ShinkokushoYoshikiKbn").Equals("5")) Then
            ' Equals is called on the stored object with the String "5". A match therefore needs
            ' the column to hold the text "5"; a numeric 5 does not match and falls through to the
            ' Else table.
            drFhyo2_2 = ds.Tables("T_ShzVR030Fhyo2_2Ippan").Rows(0)
            '31条の明細書用
        ElseIf drShzBase("ShinkokushoYoshikiKbn").Equals("6") Then
            drFhyo2_2 = ds.Tables("T_ShzVR051Fhyo2_2Ippan").Rows(0)
        Else
            ' Every code other than "5" and "6" lands here, including an empty or missing code.
            drFhyo2_2 = ds.Tables("T_Shz10PerFhyo2_2Ippan").Rows(0)
        End If

        ' This is the same row object as dr10PerFhyo12, so every assignment below writes
        ' straight into ds.
        Dim dr10PerFhyo12Ippan As System.Data.DataRow = dr10PerFhyo12

        '個人の場合 *** 090202 *****
        If NBool(drKomonsakiInfo("HojinKojinKbn")) Then

            ' The form code is compared here as text, not as a number. This step only runs for
            ' an individual, and only when the sales table exists.
            If ds.Tables.Contains("T_Shz10PerKazeiUriage") = True AndAlso NStr(drShzBase("ShinkokushoYoshikiKbn"), False) < "6" Then
                ' A true Kbn flag marks a value as entered by hand, and that value is left
                ' alone. The same rule applies to every Kbn check below.
                If NBool(dr10PerFhyo12Ippan("Fhyo1_2Kingaku1_1CKbn")) = False Then
                    ' Only the first row of the sales table is used, and its value replaces column
                    ' 1_1C outright rather than being added to it.
                    dr10PerFhyo12Ippan("Fhyo1_2Kingaku1_1C") = NDec(ds.Tables("T_Shz10PerKazeiUriage").Rows(0)("KazeiUriageKingaku11"), False)
                End If
            End If

        End If
        '***********************

        dr10PerFhyo12Ippan("Fhyo1_2Kingaku1_1X") = NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku1_1A"), False) + _
                                                   NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku1_1B"), False) + _
                                                   NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku1_1C"), False)

        If NBool(dr10PerFhyo12Ippan("Fhyo1_2Kingaku1_2CKbn")) = False Then
            If drShzBase("ShinkokushoYoshikiKbn").Equals("6") Then
                dr10PerFhyo12Ippan("Fhyo1_2Kingaku1_2C") = NDec(drFhyo2_2("Fhyo2_2Kingaku13C"), False)
            Else
                dr10PerFhyo12Ippan("Fhyo1_2Kingaku1_2C") = NDec(drFhyo2_2("Fhyo2_2Kingaku11C"), False)
            End If
        End If
        ' This total is rewritten on every call, even when 1_2C holds a hand-entered value.
        dr10PerFhyo12Ippan("Fhyo1_2Kingaku1_2X") = NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku1_2C"), False)

        If NBool(dr10PerFhyo12Ippan("Fhyo1_2Kingaku1AKbn")) = False Then
            ' The tax base is rounded down to whole thousands, so 1,234,567 becomes 1,234,000.
            ' A flagged manual value is kept, but it is still rounded down.
            dr10PerFhyo12Ippan("Fhyo1_2Kingaku1A") = Framework.Library.Math.RoundDown(NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku1_1A"), False), -3)
        Else
            ' With the flag set, the value already stored in 1A is kept, not replaced by 1_1A.
            dr10PerFhyo12Ippan("Fhyo1_2Kingaku1A") = Framework.Library.Math.RoundDown(NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku1A"), False), -3)
        End If

        ' Column B follows the same pattern as column A, with 1_1B as its source.
        If NBool(dr10PerFhyo12Ippan("Fhyo1_2Kingaku1BKbn")) = False Then
            dr10PerFhyo12Ippan("Fhyo1_2Kingaku1B") = Framework.Library.Math.RoundDown(NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku1_1B"), False), -3)
        Else
            dr10PerFhyo12Ippan("Fhyo1_2Kingaku1B") = Framework.Library.Math.RoundDown(NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku1B"), False), -3)
        End If

        If NBool(dr10PerFhyo12Ippan("Fhyo1_2Kingaku1CKbn")) = False Then
            ' Column C adds 1_1C and 1_2C before rounding, so the thousands cut happens once.
            ' For example, 500,600 + 499,700 gives 1,000,000, while rounding each part first
            ' would give 999,000.
            dr10PerFhyo12Ippan("Fhyo1_2Kingaku1C") = Framework.Library.Math.RoundDown(NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku1_1C"), False) + NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku1_2C"), False), -3)
        Else
            ' When flagged, the stored 1C is kept and only truncated. It is not rebuilt from 1_1C
            ' and 1_2C.
            dr10PerFhyo12Ippan("Fhyo1_2Kingaku1C") = Framework.Library.Math.RoundDown(NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku1C"), False), -3)
        End If

        ' Columns A, B and C are already whole thousands at this point, so rounding their sum
        ' leaves it unchanged.
        dr10PerFhyo12Ippan("Fhyo1_2Kingaku1X") = Framework.Library.Math.RoundDown(NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku1A"), False) + _
                                    NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku1B"), False) + _
                                    NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku1C"), False), -3)
        'Ａ欄
        If NBool(dr10PerFhyo12Ippan("Fhyo1_2Kingaku2AKbn")) = False Then
            dr10PerFhyo12Ippan("Fhyo1_2Kingaku2A") = Framework.Library.Math.RoundDown(NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku1A"), False) * 3 / 100, 0)
        End If
        'Ｂ欄
        If NBool(dr10PerFhyo12Ippan("Fhyo1_2Kingaku2BKbn")) = False Then
            ' Four percent of the rounded 1B, truncated. For example, 1,234,000 gives 49,360.
            dr10PerFhyo12Ippan("Fhyo1_2Kingaku2B") = Framework.Library.Math.RoundDown(NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku1B"), False) * 4 / 100, 0)
        End If
        'Ｃ欄
        If NBool(dr10PerFhyo12Ippan("Fhyo1_2Kingaku2CKbn")) = False Then
            ' The D suffix makes 6.3 a Decimal literal rather than a Double. For example,
            ' 1,234,000 gives 77,742.
            dr10PerFhyo12Ippan("Fhyo1_2Kingaku2C") = Framework.Library.Math.RoundDown(NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku1C"), False) * 6.3D / 100, 0)
        End If
        ' The total is recomputed regardless of the column flags, so it always matches the three
        ' stored columns.
        dr10PerFhyo12Ippan("Fhyo1_2Kingaku2X") = NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku2A"), False) + _
                                                 NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku2B"), False) + _
                                                 NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku2C"), False)
        'Ａ欄
        If NBool(dr10PerFhyo12Ippan("Fhyo1_2Kingaku3AKbn")) = False Then
            ' The line pair taken from drFhyo2_2 depends on the form code. Code "5" takes
            ' 25+26, code "6" takes 27+28, and any other code takes 24+25. These numbers must
            ' stay matched to the table chosen above.
            If drShzBase("ShinkokushoYoshikiKbn").Equals("5") Then
                ' The two appendix lines added here move with the form code, as the mapping above
                ' describes. For example, with code "6", an appendix row holding 27A = 1,000 and
                ' 28A = 500 gives 3A = 1,500.
                dr10PerFhyo12Ippan("Fhyo1_2Kingaku3A") = NDec(drFhyo2_2("Fhyo2_2Kingaku25A"), False) + NDec(drFhyo2_2("Fhyo2_2Kingaku26A"), False)
            ElseIf drShzBase("ShinkokushoYoshikiKbn").Equals("6") Then
                dr10PerFhyo12Ippan("Fhyo1_2Kingaku3A") = NDec(drFhyo2_2("Fhyo2_2Kingaku27A"), False) + NDec(drFhyo2_2("Fhyo2_2Kingaku28A"), False)
            Else
                dr10PerFhyo12Ippan("Fhyo1_2Kingaku3A") = NDec(drFhyo2_2("Fhyo2_2Kingaku24A"), False) + NDec(drFhyo2_2("Fhyo2_2Kingaku25A"), False)
            End If
        End If
        'Ｂ欄
        If NBool(dr10PerFhyo12Ippan("Fhyo1_2Kingaku3BKbn")) = False Then
            ' Column B uses the same line mapping as column A.
            If drShzBase("ShinkokushoYoshikiKbn").Equals("5") Then
                dr10PerFhyo12Ippan("Fhyo1_2Kingaku3B") = NDec(drFhyo2_2("Fhyo2_2Kingaku25B"), False) + NDec(drFhyo2_2("Fhyo2_2Kingaku26B"), False)
            ElseIf drShzBase("ShinkokushoYoshikiKbn").Equals("6") Then
                dr10PerFhyo12Ippan("Fhyo1_2Kingaku3B") = NDec(drFhyo2_2("Fhyo2_2Kingaku27B"), False) + NDec(drFhyo2_2("Fhyo2_2Kingaku28B"), False)
            Else
                dr10PerFhyo12Ippan("Fhyo1_2Kingaku3B") = NDec(drFhyo2_2("Fhyo2_2Kingaku24B"), False) + NDec(drFhyo2_2("Fhyo2_2Kingaku25B"), False)
            End If
        End If
        'Ｃ欄
        If NBool(dr10PerFhyo12Ippan("Fhyo1_2Kingaku3CKbn")) = False Then
            ' Column C uses the same line mapping again.
            If drShzBase("ShinkokushoYoshikiKbn").Equals("5") Then
                dr10PerFhyo12Ippan("Fhyo1_2Kingaku3C") = NDec(drFhyo2_2("Fhyo2_2Kingaku25C"), False) + NDec(drFhyo2_2("Fhyo2_2Kingaku26C"), False)
            ElseIf drShzBase("ShinkokushoYoshikiKbn").Equals("6") Then
                dr10PerFhyo12Ippan("Fhyo1_2Kingaku3C") = NDec(drFhyo2_2("Fhyo2_2Kingaku27C"), False) + NDec(drFhyo2_2("Fhyo2_2Kingaku28C"), False)
            Else
                dr10PerFhyo12Ippan("Fhyo1_2Kingaku3C") = NDec(drFhyo2_2("Fhyo2_2Kingaku24C"), False) + NDec(drFhyo2_2("Fhyo2_2Kingaku25C"), False)
            End If
        End If
        dr10PerFhyo12Ippan("Fhyo1_2Kingaku3X") = NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku3A"), False) + _
                                                 NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku3B"), False) + _
                                                 NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku3C"), False)
        'Ａ欄
        If NBool(dr10PerFhyo12Ippan("Fhyo1_2Kingaku4AKbn")) = False Then
            If drShzBase("ShinkokushoYoshikiKbn").Equals("5") Then
                dr10PerFhyo12Ippan("Fhyo1_2Kingaku4A") = NDec(drFhyo2_2("Fhyo2_2Kingaku24A"), False)
            ElseIf drShzBase("ShinkokushoYoshikiKbn").Equals("6") Then
                dr10PerFhyo12Ippan("Fhyo1_2Kingaku4A") = NDec(drFhyo2_2("Fhyo2_2Kingaku26A"), False)
            Else
                dr10PerFhyo12Ippan("Fhyo1_2Kingaku4A") = NDec(drFhyo2_2("Fhyo2_2Kingaku23A"), False)
            End If
        End If
        'Ｂ欄
        If NBool(dr10PerFhyo12Ippan("Fhyo1_2Kingaku4BKbn")) = False Then
            If drShzBase("ShinkokushoYoshikiKbn").Equals("5") Then
                dr10PerFhyo12Ippan("Fhyo1_2Kingaku4B") = NDec(drFhyo2_2("Fhyo2_2Kingaku24B"), False)
            ElseIf drShzBase("ShinkokushoYoshikiKbn").Equals("6") Then
                dr10PerFhyo12Ippan("Fhyo1_2Kingaku4B") = NDec(drFhyo2_2("Fhyo2_2Kingaku26B"), False)
            Else
                dr10PerFhyo12Ippan("Fhyo1_2Kingaku4B") = NDec(drFhyo2_2("Fhyo2_2Kingaku23B"), False)
            End If
        End If
        'Ｃ欄
        If NBool(dr10PerFhyo12Ippan("Fhyo1_2Kingaku4CKbn")) = False Then
            If drShzBase("ShinkokushoYoshikiKbn").Equals("5") Then
                dr10PerFhyo12Ippan("Fhyo1_2Kingaku4C") = NDec(drFhyo2_2("Fhyo2_2Kingaku24C"), False)
            ElseIf drShzBase("ShinkokushoYoshikiKbn").Equals("6") Then
                dr10PerFhyo12Ippan("Fhyo1_2Kingaku4C") = NDec(drFhyo2_2("Fhyo2_2Kingaku26C"), False)
            Else
                dr10PerFhyo12Ippan("Fhyo1_2Kingaku4C") = NDec(drFhyo2_2("Fhyo2_2Kingaku23C"), False)
            End If
        End If
        ' This total is rewritten even when some of its columns were entered by hand.
        dr10PerFhyo12Ippan("Fhyo1_2Kingaku4X") = NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku4A"), False) + _
                                                 NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku4B"), False) + _
                                                 NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku4C"), False)

        dr10PerFhyo12Ippan("Fhyo1_2Kingaku5_1X") = NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku5_1A"), False) + _
                                                    NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku5_1B"), False) + _
                                                    NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku5_1C"), False)
        dr10PerFhyo12Ippan("Fhyo1_2Kingaku5_2X") = NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku5_2C"), False)
        'Ａ欄
        If NBool(dr10PerFhyo12Ippan("Fhyo1_2Kingaku5AKbn")) = False Then
            ' Column A copies the entered 5_1A as it stands, with no rounding.
            dr10PerFhyo12Ippan("Fhyo1_2Kingaku5A") = NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku5_1A"), False)
        End If
        'Ｂ欄
        If NBool(dr10PerFhyo12Ippan("Fhyo1_2Kingaku5BKbn")) = False Then
            dr10PerFhyo12Ippan("Fhyo1_2Kingaku5B") = NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku5_1B"), False)
        End If
        'Ｃ欄
        If NBool(dr10PerFhyo12Ippan("Fhyo1_2Kingaku5CKbn")) = False Then
            ' Column C adds 5_2C to 5_1C, while columns A and B take 5_1 alone.
            dr10PerFhyo12Ippan("Fhyo1_2Kingaku5C") = NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku5_1C"), False) + NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku5_2C"), False)
        End If
        ' The total reflects whatever 5A, 5B and 5C hold, whether copied or entered by hand.
        dr10PerFhyo12Ippan("Fhyo1_2Kingaku5X") = NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku5A"), False) + _
                                                 NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku5B"), False) + _
                                                 NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku5C"), False)
        dr10PerFhyo12Ippan("Fhyo1_2Kingaku6X") = NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku6A"), False) + _
                                                 NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku6B"), False) + _
                                                 NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku6C"), False)
        dr10PerFhyo12Ippan("Fhyo1_2Kingaku7A") = NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku4A"), False) + _
                                                 NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku5A"), False) + _
                                                 NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku6A"), False)
        dr10PerFhyo12Ippan("Fhyo1_2Kingaku7B") = NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku4B"), False) + _
                                                 NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku5B"), False) + _
                                                 NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku6B"), False)
        dr10PerFhyo12Ippan("Fhyo1_2Kingaku7C") = NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku4C"), False) + _
                                                 NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku5C"), False) + _
                                                 NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku6C"), False)
        dr10PerFhyo12Ippan("Fhyo1_2Kingaku7X") = NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku7A"), False) + _
                                                 NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku7B"), False) + _
                                                 NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku7C"), False)
        dr10PerFhyo12Ippan("Fhyo1_2Kingaku8A") = NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku7A"), False) - _
                                                 NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku2A"), False) - _
                                                 NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku3A"), False)

        If NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku8A"), False) < 0 Then
            dr10PerFhyo12Ippan("Fhyo1_2Kingaku8A") = 0D
        End If

        ' Column B uses the same subtraction and clamp as column A.
        dr10PerFhyo12Ippan("Fhyo1_2Kingaku8B") = NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku7B"), False) - _
                                                 NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku2B"), False) - _
                                                 NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku3B"), False)

        If NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku8B"), False) < 0 Then
            dr10PerFhyo12Ippan("Fhyo1_2Kingaku8B") = 0D
        End If


        ' Column C uses the same subtraction and clamp again.
        dr10PerFhyo12Ippan("Fhyo1_2Kingaku8C") = NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku7C"), False) - _
                                                 NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku2C"), False) - _
                                                 NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku3C"), False)

        If NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku8C"), False) < 0 Then
            dr10PerFhyo12Ippan("Fhyo1_2Kingaku8C") = 0D
        End If

        ' The totals add the clamped columns, so they do not net across columns. For example,
        ' 8A = 30 and 9B = 50 show up as 8X = 30 and 9X = 50.
        dr10PerFhyo12Ippan("Fhyo1_2Kingaku8X") = NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku8A"), False) + _
                                                             NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku8B"), False) + _
                                                             NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku8C"), False)

        ' For example, 7A = 100, 2A = 90 and 3A = 30 give 9A = 20, while the clamp above has left
        ' 8A at 0.
        dr10PerFhyo12Ippan("Fhyo1_2Kingaku9A") = NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku2A"), False) + _
                                                 NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku3A"), False) - _
                                                 NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku7A"), False)
        If NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku9A"), False) < 0 Then
            dr10PerFhyo12Ippan("Fhyo1_2Kingaku9A") = 0D
        End If
        dr10PerFhyo12Ippan("Fhyo1_2Kingaku9B") = NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku2B"), False) + _
                                                 NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku3B"), False) - _
                                                 NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku7B"), False)
        If NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku9B"), False) < 0 Then
            dr10PerFhyo12Ippan("Fhyo1_2Kingaku9B") = 0D
        End If
        dr10PerFhyo12Ippan("Fhyo1_2Kingaku9C") = NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku2C"), False) + _
                                                 NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku3C"), False) - _
                                                 NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku7C"), False)
        If NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku9C"), False) < 0 Then
            dr10PerFhyo12Ippan("Fhyo1_2Kingaku9C") = 0D
        End If


        ' This total sums the clamped columns, so each part in it is zero or positive.
        dr10PerFhyo12Ippan("Fhyo1_2Kingaku9X") = NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku9A"), False) + _
                                                 NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku9B"), False) + _
                                                 NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku9C"), False)

        ' Each pair of 11 and 12 has four outcomes. With neither flagged, both copy 8 and 9.
        ' If only 12 is flagged, 11 is forced to 0. If only 11 is flagged, 12 is forced to 0.
        ' If both are flagged, both stay as entered. So a manual entry on one side clears the
        ' computed value on the other side.
        If NBool(dr10PerFhyo12Ippan("Fhyo1_2Kingaku11BKbn")) = False Then
            If NBool(dr10PerFhyo12Ippan("Fhyo1_2Kingaku12BKbn")) = False Then
                dr10PerFhyo12Ippan("Fhyo1_2Kingaku11B") = NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku8B"), False)
                dr10PerFhyo12Ippan("Fhyo1_2Kingaku12B") = NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku9B"), False)
            Else
                dr10PerFhyo12Ippan("Fhyo1_2Kingaku11B") = 0D
            End If
        Else
            If NBool(dr10PerFhyo12Ippan("Fhyo1_2Kingaku12BKbn")) = False Then
                dr10PerFhyo12Ippan("Fhyo1_2Kingaku12B") = 0D
            End If
        End If

        ' Column C follows the same four-way rule as column B.
        If NBool(dr10PerFhyo12Ippan("Fhyo1_2Kingaku11CKbn")) = False Then
            If NBool(dr10PerFhyo12Ippan("Fhyo1_2Kingaku12CKbn")) = False Then
                dr10PerFhyo12Ippan("Fhyo1_2Kingaku11C") = NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku8C"), False)
                dr10PerFhyo12Ippan("Fhyo1_2Kingaku12C") = NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku9C"), False)
            Else
                dr10PerFhyo12Ippan("Fhyo1_2Kingaku11C") = 0D
            End If
        Else
            If NBool(dr10PerFhyo12Ippan("Fhyo1_2Kingaku12CKbn")) = False Then
                dr10PerFhyo12Ippan("Fhyo1_2Kingaku12C") = 0D
            End If
        End If

        dr10PerFhyo12Ippan("Fhyo1_2Kingaku11X") = NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku11B"), False) + _
                                                  NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku11C"), False)

        dr10PerFhyo12Ippan("Fhyo1_2Kingaku12X") = NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku12B"), False) + _
                                                  NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku12C"), False)

        dr10PerFhyo12Ippan("Fhyo1_2Kingaku13B") = NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku12B"), False) - _
                                                  NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku11B"), False)

        dr10PerFhyo12Ippan("Fhyo1_2Kingaku13C") = NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku12C"), False) - _
                                                  NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku11C"), False)

        ' This is computed from the X totals of 11 and 12, and it equals 13B + 13C.
        dr10PerFhyo12Ippan("Fhyo1_2Kingaku13X") = NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku12X"), False) - _
                                                  NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku11X"), False)

        dr10PerFhyo12Ippan("Fhyo1_2Kingaku14B") = Framework.Library.Math.RoundDown(NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku11B"), False) * 25 / 100, 0)
        ' VB evaluates this left to right, as (11C * 17) / 63, so the multiply happens before
        ' the divide and only one truncation occurs. For example, 630,000 gives 170,000, and
        ' 1,000 gives 17,000 / 63 = 269.84, which becomes 269.
        dr10PerFhyo12Ippan("Fhyo1_2Kingaku14C") = Framework.Library.Math.RoundDown(NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku11C"), False) * 17 / 63, 0)
        ' This total is built from the truncated columns, so it can be lower than a figure
        ' computed from 11X directly.
        dr10PerFhyo12Ippan("Fhyo1_2Kingaku14X") = NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku14B"), False) + NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku14C"), False)

        dr10PerFhyo12Ippan("Fhyo1_2Kingaku15B") = Framework.Library.Math.RoundDown(NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku12B"), False) * 25 / 100, 0)
        ' For example, 12C = 63,000 gives 17,000.
        dr10PerFhyo12Ippan("Fhyo1_2Kingaku15C") = Framework.Library.Math.RoundDown(NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku12C"), False) * 17 / 63, 0)
        ' This total also comes from the truncated columns.
        dr10PerFhyo12Ippan("Fhyo1_2Kingaku15X") = NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku15B"), False) + NDec(dr10PerFhyo12Ippan("Fhyo1_2Kingaku15C"), False)

        ' This only drops the local reference. The row and its new values stay in ds.
        dr10PerFhyo12Ippan = Nothing

        ' The range check runs after every line is written, so it sees the final values. The
        ' bounds are 14 digits on either side of zero.
        ds = DatasetLimitCheck(ds, "T_Shz10PerFhyo1_2Ippan", 99999999999999D, -99999999999999D)

        ' The reference returned by DatasetLimitCheck is passed on as the result of the method.
        Return ds

    End Function
#End Region

End Class
