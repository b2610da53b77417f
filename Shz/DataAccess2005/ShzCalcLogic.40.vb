' Fills the single row of T_Shz10PerKazeihyojun from the first row of one or two source tables
' already loaded in the same DataSet, then recomputes its subtotal columns and hands the DataSet
' to an overflow check. The source is picked from three settings: the return form and special-rule
' flag in T_ShzBase, the tax class in M_CmmKomonsakiInfo, and the attached-form kind. For each
' amount column with a matching Kbn flag, a true flag keeps the value already in the row and a
' false flag overwrites it from the source or with zero. The partial class ShzCalcLogic holds only
' this method here and keeps no state between calls; everything travels in the DataSet passed in.
#Region " Imports "

Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005

#End Region

Partial Public Class ShzCalcLogic

    ''' <summary>
    ''' Works only on the first row of each table it touches and changes those rows in place. After
    ''' the branch-specific copy, Kingaku7, 10, 11, 17 and 20 are always recomputed as sums of other
    ''' columns, with no Kbn check, so any value typed into them is replaced. For example, Kingaku2
    ''' to 6 of 0, 0, 0, 500 and 300 give Kingaku7 = 800. Kingaku20 = Kingaku21 + 22 + 23, so 0, 0
    ''' and -5,000 give -5,000.
    ''' </summary>
    Public Function Shz10PerKazeihyojun(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet

        ' Without the target table there is nothing to fill, and ds comes back untouched, skipping
        ' the limit check too.
        If ds.Tables.Contains("T_Shz10PerKazeihyojun") = False Then Return ds

        ' All three rows are fetched before any branch is chosen. M_CmmKomonsakiInfo and T_ShzBase
        ' must therefore each hold at least one row whenever T_Shz10PerKazeihyojun exists, even in
        ' the branch that never reads rComon23.
        Dim sR10Per As DataRow = ds.Tables("T_Shz10PerKazeihyojun").Rows(0)
        Dim rComon23 As DataRow = ds.Tables("M_CmmKomonsakiInfo").Rows(0)
        Dim sBs As DataRow = ds.Tables("T_ShzBase").Rows(0)

        ' Equals on the boxed column value matches only a String "6", not a numeric 6. This branch
        ' is tested first, so a "6" form with the flag set never reaches the tax-class checks
        ' below. A "6" form without the flag falls through to them.
        If sBs.Item("ShinkokushoYoshikiKbn").Equals("6") AndAlso ShzNullReplace.NBool(sBs.Item("NiwaritokureiKbn")) Then

            '様式第五（６）
            Dim sFh6 As DataRow = ds.Tables("T_ShzVR051Fhyo6x").Rows(0)

            ' The same rule runs through every block below: a false KingakuNKbn means the column
            ' is derived, and a true one means the user's value is left alone. Kingaku1 is the one
            ' exception, because it goes through Math.RoundDown with -3 in both cases.
            If ShzNullReplace.NBool(sR10Per.Item("Kingaku1Kbn")) = False Then
                sR10Per.Item("Kingaku1") = Math.RoundDown(ShzNullReplace.NDec(sFh6.Item("Fhyo6Kingaku2C"), False), -3)
            Else
                ' A manually entered Kingaku1 is not skipped but read back, passed through NDec
                ' and RoundDown, and stored again. A user value is therefore normalised the same
                ' way as a computed one.
                sR10Per.Item("Kingaku1") = Math.RoundDown(ShzNullReplace.NDec(sR10Per.Item("Kingaku1"), False), -3)
            End If
            If ShzNullReplace.NBool(sR10Per.Item("Kingaku2Kbn")) = False Then
                ' In this branch only Kingaku1, 5, 6, 15, 16 and 18 come from T_ShzVR051Fhyo6x.
                ' Every other non-manual detail column is forced to zero, so the totals at the end
                ' are made from those six sources alone.
                sR10Per.Item("Kingaku2") = 0
            End If
            If ShzNullReplace.NBool(sR10Per.Item("Kingaku3Kbn")) = False Then
                sR10Per.Item("Kingaku3") = 0
            End If
            If ShzNullReplace.NBool(sR10Per.Item("Kingaku4Kbn")) = False Then
                sR10Per.Item("Kingaku4") = 0
            End If
            If ShzNullReplace.NBool(sR10Per.Item("Kingaku5Kbn")) = False Then
                ' Kingaku5 and 6 are the only detail inputs to Kingaku7 that are not zeroed here.
                ' Kingaku7 therefore comes out as Fhyo6Kingaku1A + Fhyo6Kingaku1B unless a flag
                ' keeps a manual value in 2, 3 or 4.
                sR10Per.Item("Kingaku5") = ShzNullReplace.NDec(sFh6.Item("Fhyo6Kingaku1A"), False)
            End If
            If ShzNullReplace.NBool(sR10Per.Item("Kingaku6Kbn")) = False Then
                sR10Per.Item("Kingaku6") = ShzNullReplace.NDec(sFh6.Item("Fhyo6Kingaku1B"), False)
            End If
            If ShzNullReplace.NBool(sR10Per.Item("Kingaku8Kbn")) = False Then
                sR10Per.Item("Kingaku8") = 0
            End If
            If ShzNullReplace.NBool(sR10Per.Item("Kingaku9Kbn")) = False Then
                sR10Per.Item("Kingaku9") = 0
            End If
            If ShzNullReplace.NBool(sR10Per.Item("Kingaku12Kbn")) = False Then
                sR10Per.Item("Kingaku12") = 0
            End If
            If ShzNullReplace.NBool(sR10Per.Item("Kingaku13Kbn")) = False Then
                sR10Per.Item("Kingaku13") = 0
            End If
            If ShzNullReplace.NBool(sR10Per.Item("Kingaku14Kbn")) = False Then
                sR10Per.Item("Kingaku14") = 0
            End If
            If ShzNullReplace.NBool(sR10Per.Item("Kingaku15Kbn")) = False Then
                ' Kingaku15 and 16 feed Kingaku11 together with 12 to 14. Those three are zeroed
                ' in this branch, so Kingaku11 reduces to Fhyo6Kingaku3A + 3B.
                sR10Per.Item("Kingaku15") = ShzNullReplace.NDec(sFh6.Item("Fhyo6Kingaku3A"), False)
            End If
            If ShzNullReplace.NBool(sR10Per.Item("Kingaku16Kbn")) = False Then
                sR10Per.Item("Kingaku16") = ShzNullReplace.NDec(sFh6.Item("Fhyo6Kingaku3B"), False)
            End If
            If ShzNullReplace.NBool(sR10Per.Item("Kingaku18Kbn")) = False Then
                ' Kingaku17 is Kingaku18 + 19. With 19 zeroed, it equals Fhyo6Kingaku5C.
                sR10Per.Item("Kingaku18") = ShzNullReplace.NDec(sFh6.Item("Fhyo6Kingaku5C"), False)
            End If
            If ShzNullReplace.NBool(sR10Per.Item("Kingaku19Kbn")) = False Then
                sR10Per.Item("Kingaku19") = 0
            End If
            If ShzNullReplace.NBool(sR10Per.Item("Kingaku21Kbn")) = False Then
                sR10Per.Item("Kingaku21") = 0
            End If
            If ShzNullReplace.NBool(sR10Per.Item("Kingaku22Kbn")) = False Then
                sR10Per.Item("Kingaku22") = 0
            End If
            If ShzNullReplace.NBool(sR10Per.Item("Kingaku23Kbn")) = False Then
                sR10Per.Item("Kingaku23") = 0
            End If

        ElseIf ShzNullReplace.NStr(rComon23.Item("KazeiKbn"), False) <> "1" Then

            ' NInt parses the form code numerically here, unlike the string Equals above.
            ' FuhyoYoshikiKbn must be the String "0" to pick the single pivot table. Any other
            ' value, or a form code below 5, uses the pair of tables in the Else branch.
            If ShzNullReplace.NInt(sBs.Item("ShinkokushoYoshikiKbn")) >= 5 AndAlso sBs.Item("FuhyoYoshikiKbn").Equals("0") Then
                '標準税率計算適用･仮決算 または連結で消費税額等の計算を行わない場合は一般様式を使用する。
                '--------------------------------------------------------------------------
                ' 様式第五（１）号の三　一般　（個別対応方式用）
                '--------------------------------------------------------------------------
                '旧７-１ 減額・非減額 （個別対応方式用）
                Dim sFh1_3 As DataRow = ds.Tables("T_ShzVR030Fhyo1_3Ippan").Rows(0)

                ' Kingaku1 is taken from column C of T_ShzVR030Fhyo1_3Ippan and rounded the same
                ' way as in the other branches.
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku1Kbn")) = False Then
                    sR10Per.Item("Kingaku1") = Math.RoundDown(ShzNullReplace.NDec(sFh1_3.Item("Fhyo1_3Kingaku1C"), False), -3)
                Else
                    sR10Per.Item("Kingaku1") = Math.RoundDown(ShzNullReplace.NDec(sR10Per.Item("Kingaku1"), False), -3)
                End If
                ' Kingaku2, 3 and 4 are zeroed, so Kingaku7 here is built from Kingaku5 and 6 only
                ' (1_1A and 1_1B), unless kept manually.
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku2Kbn")) = False Then
                    sR10Per.Item("Kingaku2") = 0
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku3Kbn")) = False Then
                    sR10Per.Item("Kingaku3") = 0
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku4Kbn")) = False Then
                    sR10Per.Item("Kingaku4") = 0
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku5Kbn")) = False Then
                    sR10Per.Item("Kingaku5") = ShzNullReplace.NDec(sFh1_3.Item("Fhyo1_3Kingaku1_1A"), False)
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku6Kbn")) = False Then
                    sR10Per.Item("Kingaku6") = ShzNullReplace.NDec(sFh1_3.Item("Fhyo1_3Kingaku1_1B"), False)
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku8Kbn")) = False Then
                    sR10Per.Item("Kingaku8") = 0
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku9Kbn")) = False Then
                    ' Unlike the special-rule branch, Kingaku9 is filled from 1_2B while Kingaku8
                    ' is zeroed, so Kingaku10 equals Fhyo1_3Kingaku1_2B.
                    sR10Per.Item("Kingaku9") = ShzNullReplace.NDec(sFh1_3.Item("Fhyo1_3Kingaku1_2B"), False)
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku12Kbn")) = False Then
                    sR10Per.Item("Kingaku12") = 0
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku13Kbn")) = False Then
                    sR10Per.Item("Kingaku13") = 0
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku14Kbn")) = False Then
                    sR10Per.Item("Kingaku14") = 0
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku15Kbn")) = False Then
                    sR10Per.Item("Kingaku15") = ShzNullReplace.NDec(sFh1_3.Item("Fhyo1_3Kingaku2A"), False)
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku16Kbn")) = False Then
                    sR10Per.Item("Kingaku16") = ShzNullReplace.NDec(sFh1_3.Item("Fhyo1_3Kingaku2B"), False)
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku18Kbn")) = False Then
                    ' Kingaku18 and 19 come from 5_1C and 5_2C, so Kingaku17 is their sum.
                    sR10Per.Item("Kingaku18") = ShzNullReplace.NDec(sFh1_3.Item("Fhyo1_3Kingaku5_1C"), False)
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku19Kbn")) = False Then
                    sR10Per.Item("Kingaku19") = ShzNullReplace.NDec(sFh1_3.Item("Fhyo1_3Kingaku5_2C"), False)
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku21Kbn")) = False Then
                    sR10Per.Item("Kingaku21") = 0
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku22Kbn")) = False Then
                    sR10Per.Item("Kingaku22") = 0
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku23Kbn")) = False Then
                    ' Only one of the two source columns is used. A non-zero 10C is stored
                    ' negated, so 5,000 becomes -5,000 and lowers Kingaku20. Only when 10C is
                    ' exactly zero is 11C copied as is, so 10C = 0 with 11C = 3,000 gives 3,000.
                    If ShzNullReplace.NDec(sFh1_3.Item("Fhyo1_3Kingaku10C"), False) <> 0 Then
                        sR10Per.Item("Kingaku23") = ShzNullReplace.NDec(sFh1_3.Item("Fhyo1_3Kingaku10C"), False) * -1
                    Else
                        sR10Per.Item("Kingaku23") = ShzNullReplace.NDec(sFh1_3.Item("Fhyo1_3Kingaku11C"), False)
                    End If
                End If
            Else
                '---------------------------------------------------------------------------------
                ' 一般用
                '---------------------------------------------------------------------------------
                '旧7-1
                Dim sFh1_1 As DataRow = ds.Tables("T_Shz10PerFhyo1_1Ippan").Rows(0)
                '旧7-2
                Dim sFh1_2 As DataRow = ds.Tables("T_Shz10PerFhyo1_2Ippan").Rows(0)

                ' Kingaku1 reads column F of the first table.
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku1Kbn")) = False Then
                    sR10Per.Item("Kingaku1") = Math.RoundDown(ShzNullReplace.NDec(sFh1_1.Item("Fhyo1_1Kingaku1F"), False), -3)
                Else
                    sR10Per.Item("Kingaku1") = Math.RoundDown(ShzNullReplace.NDec(sR10Per.Item("Kingaku1"), False), -3)
                End If
                ' In this branch no detail column is forced to zero. Kingaku2 to 4, 8, 12 to 14,
                ' 21 and 22 come from the second table, and the rest come from the first.
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku2Kbn")) = False Then
                    sR10Per.Item("Kingaku2") = ShzNullReplace.NDec(sFh1_2.Item("Fhyo1_2Kingaku1_1A"), False)
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku3Kbn")) = False Then
                    sR10Per.Item("Kingaku3") = ShzNullReplace.NDec(sFh1_2.Item("Fhyo1_2Kingaku1_1B"), False)
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku4Kbn")) = False Then
                    sR10Per.Item("Kingaku4") = ShzNullReplace.NDec(sFh1_2.Item("Fhyo1_2Kingaku1_1C"), False)
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku5Kbn")) = False Then
                    sR10Per.Item("Kingaku5") = ShzNullReplace.NDec(sFh1_1.Item("Fhyo1_1Kingaku1_1D"), False)
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku6Kbn")) = False Then
                    sR10Per.Item("Kingaku6") = ShzNullReplace.NDec(sFh1_1.Item("Fhyo1_1Kingaku1_1E"), False)
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku8Kbn")) = False Then
                    ' Kingaku8 and 9 come from different tables (1_2C and 1_1E), and both are
                    ' summed into Kingaku10.
                    sR10Per.Item("Kingaku8") = ShzNullReplace.NDec(sFh1_2.Item("Fhyo1_2Kingaku1_2C"), False)
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku9Kbn")) = False Then
                    sR10Per.Item("Kingaku9") = ShzNullReplace.NDec(sFh1_1.Item("Fhyo1_1Kingaku1_2E"), False)
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku12Kbn")) = False Then
                    sR10Per.Item("Kingaku12") = ShzNullReplace.NDec(sFh1_2.Item("Fhyo1_2Kingaku2A"), False)
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku13Kbn")) = False Then
                    sR10Per.Item("Kingaku13") = ShzNullReplace.NDec(sFh1_2.Item("Fhyo1_2Kingaku2B"), False)
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku14Kbn")) = False Then
                    sR10Per.Item("Kingaku14") = ShzNullReplace.NDec(sFh1_2.Item("Fhyo1_2Kingaku2C"), False)
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku15Kbn")) = False Then
                    sR10Per.Item("Kingaku15") = ShzNullReplace.NDec(sFh1_1.Item("Fhyo1_1Kingaku2D"), False)
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku16Kbn")) = False Then
                    sR10Per.Item("Kingaku16") = ShzNullReplace.NDec(sFh1_1.Item("Fhyo1_1Kingaku2E"), False)
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku18Kbn")) = False Then
                    sR10Per.Item("Kingaku18") = ShzNullReplace.NDec(sFh1_1.Item("Fhyo1_1Kingaku5_1F"), False)
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku19Kbn")) = False Then
                    sR10Per.Item("Kingaku19") = ShzNullReplace.NDec(sFh1_1.Item("Fhyo1_1Kingaku5_2F"), False)
                End If
                ' Kingaku21 to 23 all come from a source here, so Kingaku20 is 13B + 13C from the
                ' second table plus 13E from the first, with no sign change.
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku21Kbn")) = False Then
                    sR10Per.Item("Kingaku21") = ShzNullReplace.NDec(sFh1_2.Item("Fhyo1_2Kingaku13B"), False)
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku22Kbn")) = False Then
                    sR10Per.Item("Kingaku22") = ShzNullReplace.NDec(sFh1_2.Item("Fhyo1_2Kingaku13C"), False)
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku23Kbn")) = False Then
                    sR10Per.Item("Kingaku23") = ShzNullReplace.NDec(sFh1_1.Item("Fhyo1_1Kingaku13E"), False)
                End If

            End If

        Else

            ' The same form-code and attached-form test as the Ippan side decides between the Kani
            ' pivot table and the two Kani tables.
            If ShzNullReplace.NInt(sBs.Item("ShinkokushoYoshikiKbn")) >= 5 AndAlso sBs.Item("FuhyoYoshikiKbn").Equals("0") Then
                '標準税率計算適用･仮決算 または連結で消費税額等の計算を行わない場合は一般様式を使用する。
                '--------------------------------------------------------------------------
                ' 様式第五（４）号の三　簡易　（個別対応方式用）
                '--------------------------------------------------------------------------
                '旧10-3 減額・非減額 （個別対応方式用）
                Dim sFh4_3 As DataRow = ds.Tables("T_ShzVR030Fhyo4_3Kani").Rows(0)

                ' Kingaku1 is taken from column C of T_ShzVR030Fhyo4_3Kani and rounded like every
                ' other branch.
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku1Kbn")) = False Then
                    sR10Per.Item("Kingaku1") = Math.RoundDown(ShzNullReplace.NDec(sFh4_3.Item("Fhyo4_3Kingaku1C"), False), -3)
                Else
                    sR10Per.Item("Kingaku1") = Math.RoundDown(ShzNullReplace.NDec(sR10Per.Item("Kingaku1"), False), -3)
                End If
                ' The zeroed set here matches the special-rule branch: only Kingaku1, 5, 6, 15,
                ' 16, 18 and 23 are derived, so Kingaku10 becomes 0 unless kept manually.
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku2Kbn")) = False Then
                    sR10Per.Item("Kingaku2") = 0
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku3Kbn")) = False Then
                    sR10Per.Item("Kingaku3") = 0
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku4Kbn")) = False Then
                    sR10Per.Item("Kingaku4") = 0
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku5Kbn")) = False Then
                    sR10Per.Item("Kingaku5") = ShzNullReplace.NDec(sFh4_3.Item("Fhyo4_3Kingaku1_1A"), False)
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku6Kbn")) = False Then
                    sR10Per.Item("Kingaku6") = ShzNullReplace.NDec(sFh4_3.Item("Fhyo4_3Kingaku1_1B"), False)
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku8Kbn")) = False Then
                    sR10Per.Item("Kingaku8") = 0
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku9Kbn")) = False Then
                    sR10Per.Item("Kingaku9") = 0
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku12Kbn")) = False Then
                    sR10Per.Item("Kingaku12") = 0
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku13Kbn")) = False Then
                    sR10Per.Item("Kingaku13") = 0
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku14Kbn")) = False Then
                    sR10Per.Item("Kingaku14") = 0
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku15Kbn")) = False Then
                    sR10Per.Item("Kingaku15") = ShzNullReplace.NDec(sFh4_3.Item("Fhyo4_3Kingaku2A"), False)
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku16Kbn")) = False Then
                    sR10Per.Item("Kingaku16") = ShzNullReplace.NDec(sFh4_3.Item("Fhyo4_3Kingaku2B"), False)
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku18Kbn")) = False Then
                    sR10Per.Item("Kingaku18") = ShzNullReplace.NDec(sFh4_3.Item("Fhyo4_3Kingaku5C"), False)
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku19Kbn")) = False Then
                    sR10Per.Item("Kingaku19") = 0
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku21Kbn")) = False Then
                    sR10Per.Item("Kingaku21") = 0
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku22Kbn")) = False Then
                    sR10Per.Item("Kingaku22") = 0
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku23Kbn")) = False Then
                    ' This uses the same either-or rule as the Ippan pivot branch. For example,
                    ' 10C = 2,000 stores -2,000, while 10C = 0 stores 11C unchanged.
                    If ShzNullReplace.NDec(sFh4_3.Item("Fhyo4_3Kingaku10C"), False) <> 0 Then
                        sR10Per.Item("Kingaku23") = ShzNullReplace.NDec(sFh4_3.Item("Fhyo4_3Kingaku10C"), False) * -1
                    Else
                        sR10Per.Item("Kingaku23") = ShzNullReplace.NDec(sFh4_3.Item("Fhyo4_3Kingaku11C"), False)
                    End If
                End If
            Else
                '-------------------------------------------------------------------------------
                ' 簡易用
                '-------------------------------------------------------------------------------
                '旧10-1
                Dim sFh4_1 As DataRow = ds.Tables("T_Shz10PerFhyo4_1Kani").Rows(0)
                '旧10-2
                Dim sFh4_2 As DataRow = ds.Tables("T_Shz10PerFhyo4_2Kani").Rows(0)

                ' Kingaku1 reads column F of the first Kani table.
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku1Kbn")) = False Then
                    sR10Per.Item("Kingaku1") = Math.RoundDown(ShzNullReplace.NDec(sFh4_1.Item("Fhyo4_1Kingaku1F"), False), -3)
                Else
                    sR10Per.Item("Kingaku1") = Math.RoundDown(ShzNullReplace.NDec(sR10Per.Item("Kingaku1"), False), -3)
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku2Kbn")) = False Then
                    sR10Per.Item("Kingaku2") = ShzNullReplace.NDec(sFh4_2.Item("Fhyo4_2Kingaku1_1A"), False)
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku3Kbn")) = False Then
                    sR10Per.Item("Kingaku3") = ShzNullReplace.NDec(sFh4_2.Item("Fhyo4_2Kingaku1_1B"), False)
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku4Kbn")) = False Then
                    sR10Per.Item("Kingaku4") = ShzNullReplace.NDec(sFh4_2.Item("Fhyo4_2Kingaku1_1C"), False)
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku5Kbn")) = False Then
                    sR10Per.Item("Kingaku5") = ShzNullReplace.NDec(sFh4_1.Item("Fhyo4_1Kingaku1_1D"), False)
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku6Kbn")) = False Then
                    sR10Per.Item("Kingaku6") = ShzNullReplace.NDec(sFh4_1.Item("Fhyo4_1Kingaku1_1E"), False)
                End If
                ' Kingaku8, 9 and 19 are always zero here, so Kingaku10 is 0 and Kingaku17 equals
                ' Fhyo4_1Kingaku5F unless a flag keeps a manual value.
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku8Kbn")) = False Then
                    sR10Per.Item("Kingaku8") = 0
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku9Kbn")) = False Then
                    sR10Per.Item("Kingaku9") = 0
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku12Kbn")) = False Then
                    sR10Per.Item("Kingaku12") = ShzNullReplace.NDec(sFh4_2.Item("Fhyo4_2Kingaku2A"), False)
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku13Kbn")) = False Then
                    sR10Per.Item("Kingaku13") = ShzNullReplace.NDec(sFh4_2.Item("Fhyo4_2Kingaku2B"), False)
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku14Kbn")) = False Then
                    sR10Per.Item("Kingaku14") = ShzNullReplace.NDec(sFh4_2.Item("Fhyo4_2Kingaku2C"), False)
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku15Kbn")) = False Then
                    sR10Per.Item("Kingaku15") = ShzNullReplace.NDec(sFh4_1.Item("Fhyo4_1Kingaku2D"), False)
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku16Kbn")) = False Then
                    sR10Per.Item("Kingaku16") = ShzNullReplace.NDec(sFh4_1.Item("Fhyo4_1Kingaku2E"), False)
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku18Kbn")) = False Then
                    sR10Per.Item("Kingaku18") = ShzNullReplace.NDec(sFh4_1.Item("Fhyo4_1Kingaku5F"), False)
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku19Kbn")) = False Then
                    sR10Per.Item("Kingaku19") = 0
                End If
                ' Kingaku21 and 22 come from 13B and 13C of the second table and Kingaku23 from
                ' 13E of the first, all three summed into Kingaku20.
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku21Kbn")) = False Then
                    sR10Per.Item("Kingaku21") = ShzNullReplace.NDec(sFh4_2.Item("Fhyo4_2Kingaku13B"), False)
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku22Kbn")) = False Then
                    sR10Per.Item("Kingaku22") = ShzNullReplace.NDec(sFh4_2.Item("Fhyo4_2Kingaku13C"), False)
                End If
                If ShzNullReplace.NBool(sR10Per.Item("Kingaku23Kbn")) = False Then
                    sR10Per.Item("Kingaku23") = ShzNullReplace.NDec(sFh4_1.Item("Fhyo4_1Kingaku13E"), False)
                End If

            End If

        End If

        ' 課税資産の譲渡等の税率別対価の額の計
        sR10Per.Item("Kingaku7") = ShzNullReplace.NDec(sR10Per.Item("Kingaku2"), False) _
                        + ShzNullReplace.NDec(sR10Per.Item("Kingaku3"), False) _
                        + ShzNullReplace.NDec(sR10Per.Item("Kingaku4"), False) _
                        + ShzNullReplace.NDec(sR10Per.Item("Kingaku5"), False) _
                        + ShzNullReplace.NDec(sR10Per.Item("Kingaku6"), False)
        ' 特定税額の計算の基礎となる課税仕入れ等の税額の合計額の計
        sR10Per.Item("Kingaku10") = ShzNullReplace.NDec(sR10Per.Item("Kingaku8"), False) _
                        + ShzNullReplace.NDec(sR10Per.Item("Kingaku9"), False)
        ' 特定課税仕入れに係る支払対価の額の計
        sR10Per.Item("Kingaku11") = ShzNullReplace.NDec(sR10Per.Item("Kingaku12"), False) _
                        + ShzNullReplace.NDec(sR10Per.Item("Kingaku13"), False) _
                        + ShzNullReplace.NDec(sR10Per.Item("Kingaku14"), False) _
                        + ShzNullReplace.NDec(sR10Per.Item("Kingaku15"), False) _
                        + ShzNullReplace.NDec(sR10Per.Item("Kingaku16"), False)
        ' 特定課税仕入れに係る支払対価の額の合計額の計
        sR10Per.Item("Kingaku17") = ShzNullReplace.NDec(sR10Per.Item("Kingaku18"), False) + ShzNullReplace.NDec(sR10Per.Item("Kingaku19"), False)
        ' 借入金等利子税額の計
        sR10Per.Item("Kingaku20") = ShzNullReplace.NDec(sR10Per.Item("Kingaku21"), False) + ShzNullReplace.NDec(sR10Per.Item("Kingaku22"), False) + ShzNullReplace.NDec(sR10Per.Item("Kingaku23"), False)

        ' Clearing the local reference does not remove or reset the row. The values just written
        ' stay in the table for the check below.
        sR10Per = Nothing

        ' The check runs after the subtotals are written, so the summed columns are tested too.
        ' The bounds are plus and minus 99,999,999,999,999. ds is replaced by what
        ' DatasetLimitCheck returns, and that is what the caller receives.
        ds = DatasetLimitCheck(ds, "T_Shz10PerKazeihyojun", 99999999999999D, -99999999999999D) '更新すると制限を超える可能性がある場合オーバーフローフラグを建てる

        ' The rows were modified in place, so the caller's original DataSet objects already carry
        ' the new values, whatever this returns.
        Return ds

    End Function

End Class

''-------------------------------------------------------------------------------------------------------------------------
''--　旧プログラム仕様書
''--[7-1　課税標準額に対する消費税額　付表１（一般　旧プログラム 7-1）_旧１－１]
''--          → T_Shz10PerFhyo1_1Ippan
''--[7-2　課税標準額に対する消費税額　付表２（一般　旧プログラム 7-2）_旧１－２]
''--          → T_Shz10PerFhyo1_2Ippan
''--[10-1　課税標準額に対する消費税額　付表４（簡易　旧プログラム 10-1）_旧４－1]
''--          → T_Shz10PerFhyo4_1Kani
''--[10-2　課税標準額に対する消費税額　付表５（簡易　旧プログラム　10-2）_旧４－２]
''--          → T_Shz10PerFhyo4_2Kani

''-------------------------------------------------------------------------------------------------------------------------
''--　新プログラム仕様書
''--　令和2年分以降の様式第五（兼旧プログラム）
''-------------------------------------------------------------------------------------------------------------------------
''＜一般用＞様式第五（１）の三号
''--[付表１（一般）旧1－1]
''             → T_Shz10PerFhyo1_1Ippan
''--[付表２（一般）旧1－2]
''             → T_Shz10PerFhyo1_2Ippan
''＜一般用・個別対応方式用＞様式第五（２）の三号
''--[付表１（一般）・個別対応方式用]
''             → T_ShzVR030Fhyo1_3Ippan   'ピポットテーブル

''-------------------------------------------------------------------------------------------------------------------------
''＜簡易用＞様式第五（３）の三号
''--[付表４（簡易）旧4－1]
''             → T_Shz10PerFhyo4_1Kani
''--[付表５（簡易）旧4－2]
''             → T_Shz10PerFhyo4_2Kani
''＜簡易用・個別対応方式用＞様式第五（４）の三号
''--[付表４（簡易）・個別対応方式用]
''             → T_ShzVR030Fhyo4_3Kani   'ピポットテーブル
''-------------------------------------------------------------------------------------------------------------------------
