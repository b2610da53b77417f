Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Partial Public Class ShzCalcLogic

#Region "消費税申告書（付表１　一般用)"
    ''' --------------------------------------------------
    ''' <summary>
    ''' 消費税申告書（付表１　一般用)
    ''' </summary>
    ''' --------------------------------------------------
    Public Function ShzV272Fuhyo1(userContext As UserContextData, ByVal ds As DataSet) As DataSet

        '処理無し
        If ds.Tables.Contains("T_ShzV272Fhyo1Ippan") = False Then
            ' Without the schedule table there is nothing to fill, so the DataSet is returned as
            ' it came in.
            Return ds
        End If

        ' Only the first row of each table is used. The four tables below must exist and hold at
        ' least one row, because only this table's presence is checked above.
        Dim Fhyo1Ippan As DataRow = ds.Tables("T_ShzV272Fhyo1Ippan").Rows(0)
        Dim Fhyo2_2Ippan As DataRow = ds.Tables("T_ShzV272Fhyo2_2Ippan").Rows(0)
        ' Shinkokusho is read only near the end. There, a ShinkokushoKbn of "2" or "4" clamps
        ' negative 10D, 13D and 16D to zero. Any other value, including an empty one, leaves them
        ' negative.
        Dim Shinkokusho As DataRow = ds.Tables("T_ShzV272ShinkokushoIppan").Rows(0)
        Dim ShzBase As DataRow = ds.Tables("T_ShzBase").Rows(0)
        Dim CoBase As DataRow = ds.Tables("M_CmmKomonsakiInfo").Rows(0)

        ' Throughout this block, a figure whose matching Kbn flag is True was entered by hand and
        ' is left as it stands. Only figures whose flag is False are recalculated.
        With Fhyo1Ippan
            '------------------------------------------------------------
            '課税資産の譲渡等の対価の額
            '------------------------------------------------------------
            If ShzNullReplace.NBool(ShzBase("TokuKazeiShiireKbn")) Then
                '個別
                If ShzNullReplace.NBool(CoBase("HojinKojinKbn")) = True Then
                    ' T_Shz8perKazeiUriage is optional here. When it is absent, 1_1B and 1_1C are
                    ' not refreshed and carry their incoming values into the totals below.
                    If ds.Tables.Contains("T_Shz8perKazeiUriage") Then
                        ' KazeiUriageKingaku14 feeds column B and KazeiUriageKingaku15 feeds
                        ' column C. Both are copied unrounded; the thousand-unit rounding is
                        ' applied later, and only to 1A to 1C.
                        Dim Shz8perKazeiUriage As DataRow = ds.Tables("T_Shz8perKazeiUriage").Rows(0)
                        '連動確認
                        If ShzNullReplace.NBool(!Fhyo1Kingaku1_1BKbn) = False Then
                            !Fhyo1Kingaku1_1B = ShzNullReplace.NDec(Shz8perKazeiUriage("KazeiUriageKingaku14"))
                        Else
                        End If
                        ' Each sub-line obeys its own flag. A hand-entered 1_1C therefore survives
                        ' while 1_1B is still refreshed, and the reverse also holds.
                        If ShzNullReplace.NBool(!Fhyo1Kingaku1_1CKbn) = False Then
                            !Fhyo1Kingaku1_1C = ShzNullReplace.NDec(Shz8perKazeiUriage("KazeiUriageKingaku15"))
                        Else
                        End If

                    End If
                End If
                If ShzNullReplace.NBool(!Fhyo1Kingaku1AKbn) = False Then
                    !Fhyo1Kingaku1A = ShzNullReplace.NDec(!Fhyo1Kingaku1_1A)
                Else
                End If
                ' Column B has no 1_2 sub-line in this calculation, so 1B is 1_1B as it stands.
                If ShzNullReplace.NBool(!Fhyo1Kingaku1BKbn) = False Then
                    !Fhyo1Kingaku1B = ShzNullReplace.NDec(!Fhyo1Kingaku1_1B)
                Else
                End If
                ' 1_1D and 1_2D just below are summed from the sub-lines, not from 1A to 1C. They
                ' therefore ignore hand-entered totals and the later thousand-unit rounding.
                If ShzNullReplace.NBool(!Fhyo1Kingaku1CKbn) = False Then
                    !Fhyo1Kingaku1C = ShzNullReplace.NDec(!Fhyo1Kingaku1_1C) + ShzNullReplace.NDec(!Fhyo1Kingaku1_2C)
                Else
                End If

                '当期の課税売上高
                !Fhyo1Kingaku1_1D = ShzNullReplace.NDec(!Fhyo1Kingaku1_1A) + ShzNullReplace.NDec(!Fhyo1Kingaku1_1B) + ShzNullReplace.NDec(!Fhyo1Kingaku1_1C)
                !Fhyo1Kingaku1_2D = ShzNullReplace.NDec(!Fhyo1Kingaku1_2C)

                If ShzNullReplace.NBool(!Fhyo1Kingaku5AKbn) = False Then
                    !Fhyo1Kingaku5A = ShzNullReplace.NDec(!Fhyo1Kingaku5_1A)
                Else
                End If
                ' 5B takes 5_1B alone, as 1B takes 1_1B.
                If ShzNullReplace.NBool(!Fhyo1Kingaku5BKbn) = False Then
                    !Fhyo1Kingaku5B = ShzNullReplace.NDec(!Fhyo1Kingaku5_1B)
                Else
                End If
                If ShzNullReplace.NBool(!Fhyo1Kingaku5CKbn) = False Then
                    !Fhyo1Kingaku5C = ShzNullReplace.NDec(!Fhyo1Kingaku5_1C) + ShzNullReplace.NDec(!Fhyo1Kingaku5_2C)
                Else
                End If
                !Fhyo1Kingaku5_1D = ShzNullReplace.NDec(!Fhyo1Kingaku5_1A) + ShzNullReplace.NDec(!Fhyo1Kingaku5_1B) + ShzNullReplace.NDec(!Fhyo1Kingaku5_1C)
                !Fhyo1Kingaku5_2D = ShzNullReplace.NDec(!Fhyo1Kingaku5_2C)
            Else
                !Fhyo1Kingaku1_1A = 0D
                !Fhyo1Kingaku1_1AKbn = False
                !Fhyo1Kingaku1_1B = 0D
                !Fhyo1Kingaku1_1BKbn = False
                !Fhyo1Kingaku1_1C = 0D
                !Fhyo1Kingaku1_1CKbn = False
                !Fhyo1Kingaku1_1D = 0D
                !Fhyo1Kingaku1_2C = 0D
                !Fhyo1Kingaku1_2CKbn = False
                !Fhyo1Kingaku1_2D = 0D
                !Fhyo1Kingaku5_1A = 0D
                !Fhyo1Kingaku5_1B = 0D
                !Fhyo1Kingaku5_1C = 0D
                !Fhyo1Kingaku5_1D = 0D
                !Fhyo1Kingaku5_2C = 0D
                !Fhyo1Kingaku5_2D = 0D
                '個別
                If ShzNullReplace.NBool(CoBase("HojinKojinKbn")) = True Then
                    ' All sub-lines were zeroed just above and their flags cleared, so here the
                    ' figures go straight into 1B and 1C instead of through 1_1B and 1_1C.
                    If ds.Tables.Contains("T_Shz8perKazeiUriage") Then
                        ' Reading the row here puts the figures into 1B and 1C themselves. If the
                        ' table is missing, 1B and 1C keep their prior values, which are still
                        ' rounded down to thousands further on.
                        Dim Shz8perKazeiUriage2 As DataRow = ds.Tables("T_Shz8perKazeiUriage").Rows(0)

                        '連動確認
                        If ShzNullReplace.NBool(!Fhyo1Kingaku1BKbn) = False Then
                            !Fhyo1Kingaku1B = ShzNullReplace.NDec(Shz8perKazeiUriage2("KazeiUriageKingaku14"))
                        Else
                        End If
                        ' As with 1B, a True 1CKbn keeps the hand-entered 1C and the source figure
                        ' is ignored.
                        If ShzNullReplace.NBool(!Fhyo1Kingaku1CKbn) = False Then
                            !Fhyo1Kingaku1C = ShzNullReplace.NDec(Shz8perKazeiUriage2("KazeiUriageKingaku15"))
                        Else
                        End If

                    End If
                End If
            End If

            If ShzNullReplace.NBool(!Fhyo1Kingaku3AKbn) = False Then
                !Fhyo1Kingaku3A = ShzNullReplace.NDec(Fhyo2_2Ippan("Fhyo2_2Kingaku23A")) + ShzNullReplace.NDec(Fhyo2_2Ippan("Fhyo2_2Kingaku24A"))
            End If
            ' Column B uses the same 23-plus-24 rule with the B fields.
            If ShzNullReplace.NBool(!Fhyo1Kingaku3BKbn) = False Then
                !Fhyo1Kingaku3B = ShzNullReplace.NDec(Fhyo2_2Ippan("Fhyo2_2Kingaku23B")) + ShzNullReplace.NDec(Fhyo2_2Ippan("Fhyo2_2Kingaku24B"))
            End If
            ' 3C is later subtracted in 8C and added in 9C with this unrounded value.
            If ShzNullReplace.NBool(!Fhyo1Kingaku3CKbn) = False Then
                !Fhyo1Kingaku3C = ShzNullReplace.NDec(Fhyo2_2Ippan("Fhyo2_2Kingaku23C")) + ShzNullReplace.NDec(Fhyo2_2Ippan("Fhyo2_2Kingaku24C"))
            End If
            If ShzNullReplace.NBool(!Fhyo1Kingaku4AKbn) = False Then
                !Fhyo1Kingaku4A = ShzNullReplace.NDec(Fhyo2_2Ippan("Fhyo2_2Kingaku22A"))
            End If
            ' 4B feeds 7B and, through it, 8B and 9B.
            If ShzNullReplace.NBool(!Fhyo1Kingaku4BKbn) = False Then
                !Fhyo1Kingaku4B = ShzNullReplace.NDec(Fhyo2_2Ippan("Fhyo2_2Kingaku22B"))
            End If
            ' 4C feeds 7C and, through it, 8C and 9C.
            If ShzNullReplace.NBool(!Fhyo1Kingaku4CKbn) = False Then
                !Fhyo1Kingaku4C = ShzNullReplace.NDec(Fhyo2_2Ippan("Fhyo2_2Kingaku22C"))
            End If
            '１A・１B・１C（千円未満切捨て）
            !Fhyo1Kingaku1A = Math.RoundDown(ShzNullReplace.NDec(!Fhyo1Kingaku1A), -3)
            !Fhyo1Kingaku1B = Math.RoundDown(ShzNullReplace.NDec(!Fhyo1Kingaku1B), -3)
            !Fhyo1Kingaku1C = Math.RoundDown(ShzNullReplace.NDec(!Fhyo1Kingaku1C), -3)

            !Fhyo1Kingaku1D = ShzNullReplace.NDec(!Fhyo1Kingaku1A) + ShzNullReplace.NDec(!Fhyo1Kingaku1B) + ShzNullReplace.NDec(!Fhyo1Kingaku1C)


            ' This uses 1A to 1C after the thousand-unit rounding above, so that rounding must
            ' stay before this step. Rates are 3, 4 and 6.3 per hundred for columns A, B and C.
            ' For example, 1,234,000 in 1C gives 1,234,000 × 6.3 / 100 = 77,742 in 2C.
            If ShzNullReplace.NBool(!Fhyo1Kingaku2AKbn) = False Then
                !Fhyo1Kingaku2A = Math.RoundDown(ShzNullReplace.NDec(!Fhyo1Kingaku1A) * 3 / 100, 0)
            End If
            ' 1B is already a multiple of 1,000 at this point, so 1B × 4 / 100 is a whole number
            ' and the RoundDown leaves it unchanged. For example, 1,234,000 gives 49,360.
            If ShzNullReplace.NBool(!Fhyo1Kingaku2BKbn) = False Then
                !Fhyo1Kingaku2B = Math.RoundDown(ShzNullReplace.NDec(!Fhyo1Kingaku1B) * 4 / 100, 0)
            End If
            ' The 6.3D literal keeps the product in Decimal. Because 1C is a multiple of 1,000,
            ' the result is a multiple of 63; for example, 2,000 gives 126.
            If ShzNullReplace.NBool(!Fhyo1Kingaku2CKbn) = False Then
                !Fhyo1Kingaku2C = Math.RoundDown(ShzNullReplace.NDec(!Fhyo1Kingaku1C) * 6.3D / 100, 0)
            End If
            !Fhyo1Kingaku2D = ShzNullReplace.NDec(!Fhyo1Kingaku2A) + ShzNullReplace.NDec(!Fhyo1Kingaku2B) + ShzNullReplace.NDec(!Fhyo1Kingaku2C)
            !Fhyo1Kingaku3D = ShzNullReplace.NDec(!Fhyo1Kingaku3A) + ShzNullReplace.NDec(!Fhyo1Kingaku3B) + ShzNullReplace.NDec(!Fhyo1Kingaku3C)
            !Fhyo1Kingaku4D = ShzNullReplace.NDec(!Fhyo1Kingaku4A) + ShzNullReplace.NDec(!Fhyo1Kingaku4B) + ShzNullReplace.NDec(!Fhyo1Kingaku4C)
            !Fhyo1Kingaku5D = ShzNullReplace.NDec(!Fhyo1Kingaku5A) + ShzNullReplace.NDec(!Fhyo1Kingaku5B) + ShzNullReplace.NDec(!Fhyo1Kingaku5C)
            !Fhyo1Kingaku6D = ShzNullReplace.NDec(!Fhyo1Kingaku6A) + ShzNullReplace.NDec(!Fhyo1Kingaku6B) + ShzNullReplace.NDec(!Fhyo1Kingaku6C)

            '（４＋５＋６）
            !Fhyo1Kingaku7A = ShzNullReplace.NDec(!Fhyo1Kingaku4A) + ShzNullReplace.NDec(!Fhyo1Kingaku5A) + ShzNullReplace.NDec(!Fhyo1Kingaku6A)

            !Fhyo1Kingaku7B = ShzNullReplace.NDec(!Fhyo1Kingaku4B) + ShzNullReplace.NDec(!Fhyo1Kingaku5B) + ShzNullReplace.NDec(!Fhyo1Kingaku6B)
            !Fhyo1Kingaku7C = ShzNullReplace.NDec(!Fhyo1Kingaku4C) + ShzNullReplace.NDec(!Fhyo1Kingaku5C) + ShzNullReplace.NDec(!Fhyo1Kingaku6C)
            !Fhyo1Kingaku7D = ShzNullReplace.NDec(!Fhyo1Kingaku7A) + ShzNullReplace.NDec(!Fhyo1Kingaku7B) + ShzNullReplace.NDec(!Fhyo1Kingaku7C)

            '（７－２－３）
            !Fhyo1Kingaku8A = ShzNullReplace.NDec(!Fhyo1Kingaku7A) - ShzNullReplace.NDec(!Fhyo1Kingaku2A) - ShzNullReplace.NDec(!Fhyo1Kingaku3A)
            ' 8A and 9A are mirror differences of 7A against 2A plus 3A, each floored at zero, so
            ' at most one of them is positive in a column. For example, 7A 100, 2A 30 and 3A 20
            ' give 8A 50 and 9A 0.
            If ShzNullReplace.NDec(!Fhyo1Kingaku8A) < 0 Then
                !Fhyo1Kingaku8A = 0D
            End If
            !Fhyo1Kingaku8B = ShzNullReplace.NDec(!Fhyo1Kingaku7B) - ShzNullReplace.NDec(!Fhyo1Kingaku2B) - ShzNullReplace.NDec(!Fhyo1Kingaku3B)
            ' Column B applies the same floor. 8B later becomes the calculated source of 11B.
            If ShzNullReplace.NDec(!Fhyo1Kingaku8B) < 0 Then
                !Fhyo1Kingaku8B = 0D
            End If
            !Fhyo1Kingaku8C = ShzNullReplace.NDec(!Fhyo1Kingaku7C) - ShzNullReplace.NDec(!Fhyo1Kingaku2C) - ShzNullReplace.NDec(!Fhyo1Kingaku3C)
            ' 8C later becomes the calculated source of 11C, and through it of 14C.
            If ShzNullReplace.NDec(!Fhyo1Kingaku8C) < 0 Then
                !Fhyo1Kingaku8C = 0D
            End If
            !Fhyo1Kingaku8D = ShzNullReplace.NDec(!Fhyo1Kingaku8A) + ShzNullReplace.NDec(!Fhyo1Kingaku8B) + ShzNullReplace.NDec(!Fhyo1Kingaku8C)

            !Fhyo1Kingaku9A = ShzNullReplace.NDec(!Fhyo1Kingaku2A) + ShzNullReplace.NDec(!Fhyo1Kingaku3A) - ShzNullReplace.NDec(!Fhyo1Kingaku7A)
            ' 9A is 2A + 3A − 7A. With 7A 40, 2A 30 and 3A 20, it is 10, while 8A is 0.
            If ShzNullReplace.NDec(!Fhyo1Kingaku9A) < 0 Then
                !Fhyo1Kingaku9A = 0D
            End If
            !Fhyo1Kingaku9B = ShzNullReplace.NDec(!Fhyo1Kingaku2B) + ShzNullReplace.NDec(!Fhyo1Kingaku3B) - ShzNullReplace.NDec(!Fhyo1Kingaku7B)
            ' 9B is later the calculated source of 12B and so of 15B.
            If ShzNullReplace.NDec(!Fhyo1Kingaku9B) < 0 Then
                !Fhyo1Kingaku9B = 0D
            End If
            !Fhyo1Kingaku9C = ShzNullReplace.NDec(!Fhyo1Kingaku2C) + ShzNullReplace.NDec(!Fhyo1Kingaku3C) - ShzNullReplace.NDec(!Fhyo1Kingaku7C)
            ' 10D is 9D − 8D and is left negative here. Only the ShinkokushoKbn check at the end
            ' can clamp it.
            If ShzNullReplace.NDec(!Fhyo1Kingaku9C) < 0 Then
                !Fhyo1Kingaku9C = 0D
            End If
            !Fhyo1Kingaku9D = ShzNullReplace.NDec(!Fhyo1Kingaku9A) + ShzNullReplace.NDec(!Fhyo1Kingaku9B) + ShzNullReplace.NDec(!Fhyo1Kingaku9C)
            !Fhyo1Kingaku10D = ShzNullReplace.NDec(!Fhyo1Kingaku9D) - ShzNullReplace.NDec(!Fhyo1Kingaku8D)

            If ShzNullReplace.NBool(!Fhyo1Kingaku11BKbn) = False Then
                !Fhyo1Kingaku11B = ShzNullReplace.NDec(!Fhyo1Kingaku8B)
                ' If 12B was entered by hand, 11B is zeroed instead of copied from 8B, so the pair
                ' never holds a calculated and a manual figure together.
                If ShzNullReplace.NBool(!Fhyo1Kingaku12BKbn) = False Then
                    !Fhyo1Kingaku12B = ShzNullReplace.NDec(!Fhyo1Kingaku9B)
                Else
                    !Fhyo1Kingaku11B = 0D
                End If
            Else
                ' If 11B was entered by hand, a calculated 12B is zeroed. When both flags are
                ' True, neither value changes.
                If ShzNullReplace.NBool(!Fhyo1Kingaku12BKbn) = False Then
                    !Fhyo1Kingaku12B = 0D
                Else
                End If
            End If
            ' Column C follows the same pairing rule as column B above.
            If ShzNullReplace.NBool(!Fhyo1Kingaku11CKbn) = False Then
                !Fhyo1Kingaku11C = ShzNullReplace.NDec(!Fhyo1Kingaku8C)
                ' 11C is set from 8C first and then overwritten with zero if 12CKbn is True. The
                ' order of these two steps decides the final 11C.
                If ShzNullReplace.NBool(!Fhyo1Kingaku12CKbn) = False Then
                    !Fhyo1Kingaku12C = ShzNullReplace.NDec(!Fhyo1Kingaku9C)
                Else
                    !Fhyo1Kingaku11C = 0D
                End If
            Else
                If ShzNullReplace.NBool(!Fhyo1Kingaku12CKbn) = False Then
                    !Fhyo1Kingaku12C = 0D
                Else
                End If
            End If
            !Fhyo1Kingaku11D = ShzNullReplace.NDec(!Fhyo1Kingaku11B) + ShzNullReplace.NDec(!Fhyo1Kingaku11C)
            !Fhyo1Kingaku12D = ShzNullReplace.NDec(!Fhyo1Kingaku12B) + ShzNullReplace.NDec(!Fhyo1Kingaku12C)

            '（１２－１１）
            !Fhyo1Kingaku13D = ShzNullReplace.NDec(!Fhyo1Kingaku12D) - ShzNullReplace.NDec(!Fhyo1Kingaku11D)

            !Fhyo1Kingaku14B = Math.RoundDown(ShzNullReplace.NDec(!Fhyo1Kingaku11B) * 25 / 100, 0)
            !Fhyo1Kingaku14C = Math.RoundDown(ShzNullReplace.NDec(!Fhyo1Kingaku11C) * 17 / 63, 0)
            !Fhyo1Kingaku14D = ShzNullReplace.NDec(!Fhyo1Kingaku14B) + ShzNullReplace.NDec(!Fhyo1Kingaku14C)

            !Fhyo1Kingaku15B = Math.RoundDown(ShzNullReplace.NDec(!Fhyo1Kingaku12B) * 25 / 100, 0)
            !Fhyo1Kingaku15C = Math.RoundDown(ShzNullReplace.NDec(!Fhyo1Kingaku12C) * 17 / 63, 0)
            !Fhyo1Kingaku15D = ShzNullReplace.NDec(!Fhyo1Kingaku15B) + ShzNullReplace.NDec(!Fhyo1Kingaku15C)

            '（１５－１４）
            !Fhyo1Kingaku16D = ShzNullReplace.NDec(!Fhyo1Kingaku15D) - ShzNullReplace.NDec(!Fhyo1Kingaku14D)

            '修正申告の場合
            If ShzNullReplace.NStr(Shinkokusho("ShinkokushoKbn")) = "2" OrElse ShzNullReplace.NStr(Shinkokusho("ShinkokushoKbn")) = "4" Then
                '10
                If ShzNullReplace.NDec(!Fhyo1Kingaku10D) < 0 Then
                    !Fhyo1Kingaku10D = 0
                End If
                '13
                If ShzNullReplace.NDec(!Fhyo1Kingaku13D) < 0 Then
                    !Fhyo1Kingaku13D = 0
                End If
                '16
                If ShzNullReplace.NDec(!Fhyo1Kingaku16D) < 0 Then
                    !Fhyo1Kingaku16D = 0
                End If
            End If
        End With
        '金額制限判定
        ds = DatasetLimitCheck(ds, "T_ShzV272Fhyo1Ippan", 99999999999999, -99999999999999)
        ' The returned DataSet has already had the whole Fhyo1 table checked against the range
        ' −99,999,999,999,999 to 99,999,999,999,999. Any new field written above after that check
        ' would not be covered by it.
        Return ds
    End Function

#End Region

End Class
