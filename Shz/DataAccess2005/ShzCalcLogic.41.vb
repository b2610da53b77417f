' Fills the calculated amount columns of the first row of T_Shz10PerFhyo4_1Kani from the first
' rows of sibling tables in the same DataSet, then derives totals, differences floored at zero and
' ratio-based amounts from those values. X columns are copied from T_Shz10PerFhyo4_2Kani, and D, E
' and F columns mostly from T_Shz10PerFhyo5_1Kani. The *Kbn flag columns on the target row decide
' whether a pulled value overwrites what the row already holds. Each later assignment reads
' results written earlier in the same row, so the statement order carries the calculation. The
' finished DataSet goes through DatasetLimitCheck before it is returned.
Option Explicit On
Imports System.Data.SqlClient
Imports System.Data.SqlTypes
Imports Jalnorex.Ixvorio.Framework.Resources
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Attribute
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Utility
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzCalcLogic
#Region "Methods"

    ''' <summary>
    ''' Ɩ܂
    ''' </summary>
    ''' <param name="userContext">[UserContext</param>
    ''' <param name="ds">ostzf[^DataSet</param>
    ''' <returns>vZZƏς݂̃f[^SetԂ</returns>
    ''' <remarks></remarks>
    Public Function Shz10PerFuhyo41Kani(userContext As UserContextData, ds As DataSet) As DataSet
        ' Only the target table's presence is checked. The other five tables read below must exist
        ' and hold at least one row: the name indexer returns Nothing for a missing table, and
        ' Rows(0) throws on an empty one.
        If ds.Tables.Contains("T_Shz10PerFhyo4_1Kani") = False Then
            ' The same DataSet instance comes back untouched, without the limit check that is
            ' applied at the end.
            Return ds
        End If
        ' Only row 0 is read and written; any further rows in the table are left as they are.
        Dim drSrcShz10PerFhyo41Kani As DataRow = ds.Tables("T_Shz10PerFhyo4_1Kani").Rows(0)
        Dim drMCmmKomonsakiInfo As DataRow = ds.Tables("M_CmmKomonsakiInfo").Rows(0)
        ' Supplies every X column of the target row line for line, from 2X through 15X.
        Dim drSrcShz10PerFhyo4_2Kani As DataRow = ds.Tables("T_Shz10PerFhyo4_2Kani").Rows(0)
        Dim drSrcShz10PerFhyo5_1Kani As DataRow = ds.Tables("T_Shz10PerFhyo5_1Kani").Rows(0)
        Dim drSrcShzBase As DataRow = ds.Tables("T_ShzBase").Rows(0)
        Dim drSrcShz10PerShinkokushoKani As DataRow
        ' The value is compared with the string "6" through Object.Equals, so only a stored String
        ' "6" takes this branch. Any other value, including DBNull, selects
        ' T_Shz10PerShinkokushoKani. The chosen row is read only at the very end, for
        ' ShinkokushoKbn.
        If drSrcShzBase("ShinkokushoYoshikiKbn").Equals("6") Then
            drSrcShz10PerShinkokushoKani = ds.Tables("T_ShzVR051ShinkokushoKani").Rows(0)
        Else
            drSrcShz10PerShinkokushoKani = ds.Tables("T_Shz10PerShinkokushoKani").Rows(0)
        End If


        With drSrcShz10PerFhyo41Kani

            '(2)l
            '2 A
            .Item("Fhyo4_1Kingaku2X") = NDec(drSrcShz10PerFhyo4_2Kani("Fhyo4_2Kingaku2X"), False)
            '2D
            .Item("Fhyo4_1Kingaku2D") = NDec(drSrcShz10PerFhyo5_1Kani("Fhyo5_1Kingaku1D"), False)
            '2E
            .Item("Fhyo4_1Kingaku2E") = NDec(drSrcShz10PerFhyo5_1Kani("Fhyo5_1Kingaku1E"), False)
            '2F(2D{2E)
            .Item("Fhyo4_1Kingaku2F") = NDec(drSrcShz10PerFhyo5_1Kani("Fhyo5_1Kingaku1F"), False)

            '(3)O
            '3 A
            .Item("Fhyo4_1Kingaku3X") = NDec(drSrcShz10PerFhyo4_2Kani("Fhyo4_2Kingaku3X"), False)
            '3D
            .Item("Fhyo4_1Kingaku3D") = NDec(drSrcShz10PerFhyo5_1Kani("Fhyo5_1Kingaku2D"), False)
            '3E
            .Item("Fhyo4_1Kingaku3E") = NDec(drSrcShz10PerFhyo5_1Kani("Fhyo5_1Kingaku2E"), False)
            '3F(3D{3E)
            .Item("Fhyo4_1Kingaku3F") = NDec(drSrcShz10PerFhyo5_1Kani("Fhyo5_1Kingaku2F"), False)

            '(4)l
            '4 A
            .Item("Fhyo4_1Kingaku4X") = NDec(drSrcShz10PerFhyo4_2Kani("Fhyo4_2Kingaku4X"), False)

            'κ͂ݒon99Ȃ肪ɐۂꍇ
            If NBool(.Item("Fhyo4_1Kingaku4DKbn")) = False Then
                'K݂͂̏ꍇ

                If NBool(drMCmmKomonsakiInfo("JigyobunruiKbn")) = False Then
                    '_łȂ

                    '4D
                    .Item("Fhyo4_1Kingaku4D") = NDec(drSrcShz10PerFhyo5_1Kani("Fhyo5_1Kingaku5D"), False)
                Else
                    '_ł

                    '4D
                    .Item("Fhyo4_1Kingaku4D") = NDec(drSrcShz10PerFhyo5_1Kani("Fhyo5_1Kingaku37D"), False)
                End If
            End If

            'κ͂ݒon99Ȃ肪ɐۂꍇ
            If NBool(.Item("Fhyo4_1Kingaku4EKbn")) = False Then
                'K݂͂̏ꍇ

                If NBool(drMCmmKomonsakiInfo("JigyobunruiKbn")) = False Then
                    '_łȂ

                    '4E
                    .Item("Fhyo4_1Kingaku4E") = NDec(drSrcShz10PerFhyo5_1Kani("Fhyo5_1Kingaku5E"), False)
                Else
                    '_ł

                    '4E
                    .Item("Fhyo4_1Kingaku4E") = NDec(drSrcShz10PerFhyo5_1Kani("Fhyo5_1Kingaku37E"), False)
                End If
            End If

            '4F(4D{4E)
            If NBool(.Item("Fhyo4_1Kingaku4DKbn")) = False AndAlso NBool(.Item("Fhyo4_1Kingaku4EKbn")) = False Then
                'κ͂ݒo99ȊOŁA͂””̏ꍇutv

                If NBool(drMCmmKomonsakiInfo("JigyobunruiKbn")) = False Then
                    '_łȂ

                    '4F
                    .Item("Fhyo4_1Kingaku4F") = NDec(drSrcShz10PerFhyo5_1Kani("Fhyo5_1Kingaku5F"), False)
                Else
                    '_ł

                    '4F
                    .Item("Fhyo4_1Kingaku4F") = NDec(drSrcShz10PerFhyo5_1Kani("Fhyo5_1Kingaku37F"), False)
                End If
            Else
                ' Reached when either 4DKbn or 4EKbn is set. The branch above copies 4F straight
                ' from source 5F or 37F; this one instead adds 4X to the row's own 4D and 4E. For
                ' example, 4X=1000, a kept 4D of 200 and a pulled 4E of 300 give 4F=1500.
                .Item("Fhyo4_1Kingaku4F") = NDec(.Item("Fhyo4_1Kingaku4X"), False) + NDec(.Item("Fhyo4_1Kingaku4D"), False) + NDec(.Item("Fhyo4_1Kingaku4E"), False)
            End If

            '(5)
            '5 A
            .Item("Fhyo4_1Kingaku5X") = NDec(drSrcShz10PerFhyo4_2Kani("Fhyo4_2Kingaku5X"), False)

            'κ͂ݒ
            If NBool(.Item("Fhyo4_1Kingaku5DKbn")) = False Then
                'K݂͂̏ꍇ

                '5D
                .Item("Fhyo4_1Kingaku5D") = NDec(drSrcShz10PerFhyo5_1Kani("Fhyo5_1Kingaku3D"), False)
            End If

            'κ͂ݒ
            If NBool(.Item("Fhyo4_1Kingaku5EKbn")) = False Then
                'K݂͂̏ꍇ

                '5E
                .Item("Fhyo4_1Kingaku5E") = NDec(drSrcShz10PerFhyo5_1Kani("Fhyo5_1Kingaku3E"), False)
            End If

            '5F(5D{5E)
            .Item("Fhyo4_1Kingaku5F") = NDec(.Item("Fhyo4_1Kingaku5X"), False) + NDec(.Item("Fhyo4_1Kingaku5D"), False) + NDec(.Item("Fhyo4_1Kingaku5E"), False)

            '(6)
            '6 A
            .Item("Fhyo4_1Kingaku6X") = NDec(drSrcShz10PerFhyo4_2Kani("Fhyo4_2Kingaku6X"), False)

            '6D́AiFKE1Ƃj

            '6ÉAiFKE2Ƃj

            '6F(6D{6E)
            .Item("Fhyo4_1Kingaku6F") = NDec(.Item("Fhyo4_1Kingaku6X"), False) + NDec(.Item("Fhyo4_1Kingaku6D"), False) + NDec(.Item("Fhyo4_1Kingaku6E"), False)

            '(7)v
            '7 A
            .Item("Fhyo4_1Kingaku7X") = NDec(drSrcShz10PerFhyo4_2Kani("Fhyo4_2Kingaku7X"), False)
            '7D(4D{5D{6D)
            .Item("Fhyo4_1Kingaku7D") = NDec(.Item("Fhyo4_1Kingaku4D"), False) + NDec(.Item("Fhyo4_1Kingaku5D"), False) + NDec(.Item("Fhyo4_1Kingaku6D"), False)
            '7E(4E{5E{6E)
            .Item("Fhyo4_1Kingaku7E") = NDec(.Item("Fhyo4_1Kingaku4E"), False) + NDec(.Item("Fhyo4_1Kingaku5E"), False) + NDec(.Item("Fhyo4_1Kingaku6E"), False)
            '7F(4F{5F{6F)
            .Item("Fhyo4_1Kingaku7F") = NDec(.Item("Fhyo4_1Kingaku4F"), False) + NDec(.Item("Fhyo4_1Kingaku5F"), False) + NDec(.Item("Fhyo4_1Kingaku6F"), False)

            '(8)x
            '8 A
            .Item("Fhyo4_1Kingaku8X") = NDec(drSrcShz10PerFhyo4_2Kani("Fhyo4_2Kingaku8X"), False)
            '8D(7D-2D-3D)0IS 
            .Item("Fhyo4_1Kingaku8D") = NDec(.Item("Fhyo4_1Kingaku7D"), False) - NDec(.Item("Fhyo4_1Kingaku2D"), False) - NDec(.Item("Fhyo4_1Kingaku3D"), False)
            If NDec(.Item("Fhyo4_1Kingaku8D"), False) < 0 Then
                .Item("Fhyo4_1Kingaku8D") = 0D
            End If

            '8E(7E-2E-3E)0IS 
            .Item("Fhyo4_1Kingaku8E") = NDec(.Item("Fhyo4_1Kingaku7E"), False) - NDec(.Item("Fhyo4_1Kingaku2E"), False) - NDec(.Item("Fhyo4_1Kingaku3E"), False)
            ' The E column gets the same floor at zero.
            If NDec(.Item("Fhyo4_1Kingaku8E"), False) < 0 Then
                .Item("Fhyo4_1Kingaku8E") = 0D
            End If

            '8F(7F-2F-3F)0IS 
            .Item("Fhyo4_1Kingaku8F") = NDec(.Item("Fhyo4_1Kingaku7F"), False) - NDec(.Item("Fhyo4_1Kingaku2F"), False) - NDec(.Item("Fhyo4_1Kingaku3F"), False)
            ' 8F is taken from the F totals, so it is not necessarily 8D+8E once either of those
            ' has been floored.
            If NDec(.Item("Fhyo4_1Kingaku8F"), False) < 0 Then
                .Item("Fhyo4_1Kingaku8F") = 0D
            End If

            '(9)
            '9 A
            .Item("Fhyo4_1Kingaku9X") = NDec(drSrcShz10PerFhyo4_2Kani("Fhyo4_2Kingaku9X"), False)
            '9D(2D+3D-7D)0IS 
            .Item("Fhyo4_1Kingaku9D") = NDec(.Item("Fhyo4_1Kingaku2D"), False) + NDec(.Item("Fhyo4_1Kingaku3D"), False) - NDec(.Item("Fhyo4_1Kingaku7D"), False)
            ' 9D feeds 12E (9D+9E) further down, just as 8D feeds 11E.
            If NDec(.Item("Fhyo4_1Kingaku9D"), False) < 0 Then
                .Item("Fhyo4_1Kingaku9D") = 0D
            End If

            '9E(2E+3E-7E)0IS 
            .Item("Fhyo4_1Kingaku9E") = NDec(.Item("Fhyo4_1Kingaku2E"), False) + NDec(.Item("Fhyo4_1Kingaku3E"), False) - NDec(.Item("Fhyo4_1Kingaku7E"), False)
            ' The same floor at zero applies to 9E.
            If NDec(.Item("Fhyo4_1Kingaku9E"), False) < 0 Then
                .Item("Fhyo4_1Kingaku9E") = 0D
            End If

            '9F(2F+3F-7F)0IS 
            .Item("Fhyo4_1Kingaku9F") = NDec(.Item("Fhyo4_1Kingaku2F"), False) + NDec(.Item("Fhyo4_1Kingaku3F"), False) - NDec(.Item("Fhyo4_1Kingaku7F"), False)
            ' Because at most one of 8F and 9F is non-zero, 10F = 9F - 8F equals either 9F or
            ' minus 8F, and it is positive only when 9F is.
            If NDec(.Item("Fhyo4_1Kingaku9F"), False) < 0 Then
                .Item("Fhyo4_1Kingaku9F") = 0D
            End If

            '10()
            '10(9L8)
            .Item("Fhyo4_1Kingaku10F") = NDec(.Item("Fhyo4_1Kingaku9F"), False) - NDec(.Item("Fhyo4_1Kingaku8F"), False)

            '11(]𗿓)
            '11 A{K\JsŊe650100~̐
            .Item("Fhyo4_1Kingaku11X") = NDec(drSrcShz10PerFhyo4_2Kani("Fhyo4_2Kingaku11X"), False)
            '12()A(649~)
            .Item("Fhyo4_1Kingaku12X") = NDec(drSrcShz10PerFhyo4_2Kani("Fhyo4_2Kingaku12X"), False)

            If NDec(.Item("Fhyo4_1Kingaku2X"), False) = 0 AndAlso NDec(.Item("Fhyo4_1Kingaku3X"), False) = 0 AndAlso NDec(.Item("Fhyo4_1Kingaku4X"), False) = 0 AndAlso NDec(.Item("Fhyo4_1Kingaku5X"), False) = 0 AndAlso NDec(.Item("Fhyo4_1Kingaku6X"), False) = 0 AndAlso NDec(.Item("Fhyo4_1Kingaku5F"), False) > 0 AndAlso NDec(.Item("Fhyo4_1Kingaku10F"), False) > 0 Then
                ''A//K\q3101160d15F̋z͂ĂĂ镔Ȃ
                ''A;K\JsŊe650100~̐ȊOŁA͂””̏ꍇ
                ''@@or
                ''A//K\q3101160d15F̋z͂ĂĂ镔Ȃ
                ''A;K\JsŊe650100~̐ŁA͂””̏ꍇ

                '`ȏAȊOAB̂ǂ炩ĂĂꍇ
                If Not NBool(.Item("Fhyo4_1Kingaku11EKbn")) AndAlso Not NBool(.Item("Fhyo4_1Kingaku12EKbn")) Then
                    ''A//K\q3101160d15F̋z͂ĂĂ镔Ȃ
                    ''A;K\JsŊe650100~̐ȊOŁA͂””̏ꍇ

                    'P_]𗿓(EɂĂl)
                    .Item("Fhyo4_1Kingaku11E") = 0D
                    'Q_ZZżaƏŕ(EɂĂl)
                    .Item("Fhyo4_1Kingaku12E") = NDec(.Item("Fhyo4_1Kingaku10F"), False)
                ElseIf NBool(.Item("Fhyo4_1Kingaku11EKbn")) AndAlso Not NBool(.Item("Fhyo4_1Kingaku12EKbn")) Then
                    ''A//K\q3101160d15F̋z͂ĂĂ镔Ȃ
                    ''A;K\JsŊe650100~̐ŁA͂””̏ꍇ

                    'Q_ZZżaƏŕ(EɂĂl)
                    .Item("Fhyo4_1Kingaku12E") = 0D
                End If
            Else
                'P_]𗿓(EɂĂl)
                If Not NBool(.Item("Fhyo4_1Kingaku11EKbn")) Then
                    'κ͂ݒoo99ȊŁA͂””̏ꍇ

                    If Not NBool(.Item("Fhyo4_1Kingaku12EKbn")) Then
                        'κ͂ݒo99ȊŁA͂””̏ꍇ

                        '11(8D+8E)
                        .Item("Fhyo4_1Kingaku11E") = NDec(.Item("Fhyo4_1Kingaku8D"), False) + NDec(.Item("Fhyo4_1Kingaku8E"), False)
                        '12(9D+9E)
                        .Item("Fhyo4_1Kingaku12E") = NDec(.Item("Fhyo4_1Kingaku9D"), False) + NDec(.Item("Fhyo4_1Kingaku9E"), False)
                    Else
                        '݂͂̏`

                        '11
                        .Item("Fhyo4_1Kingaku11E") = 0D
                    End If
                Else
                    'κ͂ݒoI99ȊŁA͂͂މ̏ꍇ

                    If Not NBool(.Item("Fhyo4_1Kingaku12EKbn")) Then
                        'κ͂ݒo99ȊŁA͂””̏ꍇ

                        '12
                        .Item("Fhyo4_1Kingaku12E") = 0D
                    End If
                End If

            End If

            '11F(11X{11E)
            .Item("Fhyo4_1Kingaku11F") = NDec(.Item("Fhyo4_1Kingaku11X"), False) + NDec(.Item("Fhyo4_1Kingaku11E"), False)

            '12F(12X{12E)
            .Item("Fhyo4_1Kingaku12F") = NDec(.Item("Fhyo4_1Kingaku12X"), False) + NDec(.Item("Fhyo4_1Kingaku12E"), False)

            '(Ōz))(K\JykŷzjA(K\JyȊŷzj
            '13@A  K\JsŊe650100~ȊŁA@
            '      o
            '      Q \Z@
            '          650,000~   ` |𗿓
            '14@A  K\JsŊe650100~Ŏ@
            '      o
            '      Q \Z@
            '         650,000~   `   
            '15@A  K\JsŊe650100~Ŏ@
            .Item("Fhyo4_1Kingaku13X") = NDec(drSrcShz10PerFhyo4_2Kani("Fhyo4_2Kingaku13X"), False)
            .Item("Fhyo4_1Kingaku14X") = NDec(drSrcShz10PerFhyo4_2Kani("Fhyo4_2Kingaku14X"), False)
            ' When any of those X amounts is non-zero, 14E and 15E come separately from 11E and
            ' 12E times 22/78 (12E=15600 gives 15E=4400), and 13E and 13F are left unrounded. 16F,
            ' which is 15F minus 14F, can then be negative.
            .Item("Fhyo4_1Kingaku15X") = NDec(drSrcShz10PerFhyo4_2Kani("Fhyo4_2Kingaku15X"), False)

            'K\JsŊe@@K\Z@@
            'X  650000~  650000~   @``|𗿓
            'X  650000~  @  @@@   @͌、̂
            'X  @  @@@    650000~   
            'A  K\JsŊe@@K\Z@@̎@
            'X  650000~  650000~   @K\k|Xxکׂz]z
            'X  650000~  @  @@@   @k|Xxکׂz]z
            'X  @  @@@    650000~   ReTK0~
            If NDec(.Item("Fhyo4_1Kingaku2X"), False) = 0 AndAlso NDec(.Item("Fhyo4_1Kingaku3X"), False) = 0 AndAlso NDec(.Item("Fhyo4_1Kingaku4X"), False) = 0 AndAlso NDec(.Item("Fhyo4_1Kingaku5X"), False) = 0 AndAlso NDec(.Item("Fhyo4_1Kingaku6X"), False) = 0 Then
                ''A//K\q3101160d15F̋z͂ĂĂ镔Ȃ
                ''A; 1650,000~ȏŁ}Eͣђ2016yK\JsŊesǐucȂ߂
                ''@@O|𗿔

                If NDec(.Item("Fhyo4_1Kingaku12E"), False) - NDec(.Item("Fhyo4_1Kingaku11E"), False) < 0 Then
                    '(Ō)K\Jsl
                    '13E(12Ž-11ŝ) 
                    .Item("Fhyo4_1Kingaku13E") = NDec(.Item("Fhyo4_1Kingaku12E"), False) - NDec(.Item("Fhyo4_1Kingaku11E"), False)
                    '14E(11Ž-12ŝ)~22/78
                    .Item("Fhyo4_1Kingaku14E") = Math.RoundDown((NDec(.Item("Fhyo4_1Kingaku11E"), False) - NDec(.Item("Fhyo4_1Kingaku12E"), False)) * 22 / 78, 0)
                    '15E0
                    .Item("Fhyo4_1Kingaku15E") = 0D

                    'P(Ō)K\l
                    '13F(12F-11F) 
                    .Item("Fhyo4_1Kingaku13F") = NDec(.Item("Fhyo4_1Kingaku12F"), False) - NDec(.Item("Fhyo4_1Kingaku11F"), False)
                Else
                    '(Ō)K\Jsl

                    '13E(12Ž-11ŝ) 
                    .Item("Fhyo4_1Kingaku13E") = Math.RoundDown(NDec(.Item("Fhyo4_1Kingaku12E"), False) - NDec(.Item("Fhyo4_1Kingaku11E"), False), -2)
                    '14E0
                    .Item("Fhyo4_1Kingaku14E") = 0D
                    '15E13E~22/78
                    .Item("Fhyo4_1Kingaku15E") = Math.RoundDown(NDec(.Item("Fhyo4_1Kingaku13E"), False) * 22 / 78, 0)

                    'P(Ō)K\l
                    '13F(12F-11F) 
                    .Item("Fhyo4_1Kingaku13F") = Math.RoundDown(NDec(.Item("Fhyo4_1Kingaku12F"), False) - NDec(.Item("Fhyo4_1Kingaku11F"), False), -2)

                End If
            Else
                '(Ō)K\Jsl
                '13E(12Ž-11ŝ) 
                .Item("Fhyo4_1Kingaku13E") = NDec(.Item("Fhyo4_1Kingaku12E"), False) - NDec(.Item("Fhyo4_1Kingaku11E"), False)
                '14E11E~22/78
                .Item("Fhyo4_1Kingaku14E") = Math.RoundDown(NDec(.Item("Fhyo4_1Kingaku11E"), False) * 22 / 78, 0)
                '15E12E~22/78
                .Item("Fhyo4_1Kingaku15E") = Math.RoundDown(NDec(.Item("Fhyo4_1Kingaku12E"), False) * 22 / 78, 0)

                'P(Ō)K\l
                '13F(12F-11F) 
                .Item("Fhyo4_1Kingaku13F") = NDec(.Item("Fhyo4_1Kingaku12F"), False) - NDec(.Item("Fhyo4_1Kingaku11F"), False)
            End If

            '14F(14X{14E)
            .Item("Fhyo4_1Kingaku14F") = NDec(.Item("Fhyo4_1Kingaku14X"), False) + NDec(.Item("Fhyo4_1Kingaku14E"), False)
            '15F(15X{15E)
            .Item("Fhyo4_1Kingaku15F") = NDec(.Item("Fhyo4_1Kingaku15X"), False) + NDec(.Item("Fhyo4_1Kingaku15E"), False)
            '16F(15F-14F)
            .Item("Fhyo4_1Kingaku16F") = NDec(.Item("Fhyo4_1Kingaku15F"), False) - NDec(.Item("Fhyo4_1Kingaku14F"), False)

            'Ɋ̏ꍇ
            'Ōz16F<0
            If NStr(drSrcShz10PerShinkokushoKani("ShinkokushoKbn"), False) = "2" OrElse NStr(drSrcShz10PerShinkokushoKani("ShinkokushoKbn"), False) = "4" Then
                ' Only for ShinkokushoKbn "2" or "4" on the report row chosen at the top is a
                ' negative 16F stored as 0; for any other value it stays negative.
                If NDec(.Item("Fhyo4_1Kingaku16F"), False) < 0 Then
                    .Item("Fhyo4_1Kingaku16F") = 0D
                End If

            End If

        End With

        '----------
        'kf[^̒l͈͐fbNE0̒uAͰ1cgɂB

        ds = DatasetLimitCheck(ds, "T_Shz10PerFhyo4_1Kani" _
                               , 99999999999999D _
                               , -99999999999999D)

        ' ds here is what DatasetLimitCheck returned after being called with the target table name
        ' and bounds of plus and minus 99,999,999,999,999. Callers therefore take the returned
        ' reference rather than relying on the argument having been changed in place.
        Return ds

    End Function

#End Region

End Class
