' Computes the derived amounts on the first row of T_ShzShinkokushoIppan from the first rows of
' three other tables in the same data set and from the user context. It then passes that table to
' DatasetLimitCheck and returns the result. A source amount is copied in only where its matching
' Kbn flag is false, so a true flag keeps a value entered by hand. Later items are built in a
' fixed order from earlier ones, and ShinkokushoKbn, forced first to one of "1" to "4", decides
' which items are cleared to DBNull.
Imports Jalnorex.Ixvorio.Framework.Common
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.DataAccess

Partial Public Class ShzCalcLogic

#Region "申告書（一般）"
    ''' <summary>
    ''' Each of the four tables needs at least one row, since Rows(0) on an empty table throws
    ''' before any value is written. The form row is changed in place, so the caller's DataRow holds
    ''' the results even before the return.
    ''' </summary>
    Public Function ShinkokushoIppan(ByVal userContext As Framework.Data.UserContextData, ByVal ds As System.Data.DataSet) As System.Data.DataSet

        Dim drShinkokushoIppan As System.Data.DataRow = ds.Tables("T_ShzShinkokushoIppan").Rows(0)
        Dim drKazeiUriage As System.Data.DataRow = ds.Tables("T_ShzKazeiUriage").Rows(0)
        Dim drFhyo2 As System.Data.DataRow = ds.Tables("T_ShzFhyo2Ippan").Rows(0)
        ' Only HojinKojinKbn is read from this row, and only to gate the copy into IppanKingaku1.
        Dim drKomonsakiInfo As System.Data.DataRow = ds.Tables("M_CmmKomonsakiInfo").Rows(0)

        With drShinkokushoIppan

            '申告書区分が未設定の場合
            If NStr(.Item("ShinkokushoKbn")) <> "1" _
                And NStr(.Item("ShinkokushoKbn")) <> "2" _
                And NStr(.Item("ShinkokushoKbn")) <> "3" _
                And NStr(.Item("ShinkokushoKbn")) <> "4" Then
                ' Any other value, including empty or DBNull, becomes "1", so every later branch
                ' sees one of four known codes.
                .Item("ShinkokushoKbn") = "1"
            End If

            '<項番>
            '2-2
            If NStr(.Item("ShinkokushoKbn")) <> "2" _
                And NStr(.Item("ShinkokushoKbn")) <> "4" Then
                ' The interim period bounds are kept only for codes "2" and "4".
                .Item("FromChukanShinkokuKikan") = DBNull.Value
                .Item("ToChukanShinkokuKikan") = DBNull.Value
            End If

            '<項番>
            '4-1
            If .Item("FromKazeiKikan") Is DBNull.Value Then
                ' The period is taken from the user context only when it is DBNull, so a value
                ' already on the row is kept.
                .Item("FromKazeiKikan") = userContext.Komonsaki.FromJigyoNendo
            End If
            '4-2
            If .Item("ToKazeiKikan") Is DBNull.Value Then
                .Item("ToKazeiKikan") = userContext.Komonsaki.ToJigyoNendo
            End If

            '洗替計算区分が"true"で中小企業者の場合
            '20
            If NBool(drKomonsakiInfo.Item("HojinKojinKbn")) AndAlso NBool(.Item("IppanKingaku1Kbn")) = False Then
                ' The copy happens before the truncation below, so a copied amount and a
                ' hand-entered one are truncated the same way.
                .Item("IppanKingaku1") = NDec(drKazeiUriage.Item("KazeiUriageKingaku17"), False)
            End If


            '洗替計算区分が"true"の場合
            '22
            If NBool(.Item("IppanKingaku3Kbn")) = False Then
                .Item("IppanKingaku3") = NDec(drFhyo2.Item("Fhyo2Kingaku21"), False) + NDec(drFhyo2.Item("Fhyo2Kingaku22"), False)
            End If

            '洗替計算区分が"true"の場合
            '23
            If NBool(.Item("IppanKingaku4Kbn")) = False Then
                .Item("IppanKingaku4") = NDec(drFhyo2.Item("Fhyo2Kingaku20"), False)
            End If
            '32
            If NBool(.Item("IppanKingaku15Kbn")) = False Then
                .Item("IppanKingaku15") = NDec(drFhyo2.Item("Fhyo2Kingaku4"), False)
            End If
            '33
            If NBool(.Item("IppanKingaku16Kbn")) = False Then
                .Item("IppanKingaku16") = NDec(drFhyo2.Item("Fhyo2Kingaku7"), False)
            End If
            '1)　千円未満切捨て
            .Item("IppanKingaku1") = RoundDown(NDec(.Item("IppanKingaku1"), False), -3)

            '2)　4％相当額
            If NBool(.Item("IppanKingaku2Kbn")) = False Then
                ' Item 2 reads item 1 after its truncation. For example, 1,234,567 becomes
                ' 1,234,000, and 4 percent of that with fractions dropped is 49,360.
                .Item("IppanKingaku2") = RoundDown(NDec(.Item("IppanKingaku1")) * 4 / 100, 0)
            End If

            '7)　その他
            '4+5+6
            .Item("IppanKingaku7") = NDec(.Item("IppanKingaku4")) + NDec(.Item("IppanKingaku5")) + NDec(.Item("IppanKingaku6"))

            '2+3-7
            If (NDec(.Item("IppanKingaku2")) + NDec(.Item("IppanKingaku3")) - NDec(.Item("IppanKingaku7"))) < 0 Then
                '8)
                '7-2-3
                .Item("IppanKingaku8") = NDec(.Item("IppanKingaku7")) - NDec(.Item("IppanKingaku2")) - NDec(.Item("IppanKingaku3"))
                '9)
                .Item("IppanKingaku9") = DBNull.Value
            Else
                '8)
                .Item("IppanKingaku8") = DBNull.Value
                '9)
                '2+3-7
                .Item("IppanKingaku9") = NDec(.Item("IppanKingaku2")) + NDec(.Item("IppanKingaku3")) - NDec(.Item("IppanKingaku7"))
                ' Exactly one of items 8 and 9 holds a value. Item 8 holds the shortfall as a
                ' positive number and is not rounded, while item 9 is rounded to hundreds. For
                ' example, with 2 = 49,360, 3 = 0 and 7 = 10,000, item 9 becomes 39,360 and then
                ' 39,300.
                .Item("IppanKingaku9") = RoundDown(NDec(.Item("IppanKingaku9")), -2)
            End If
            ' For codes "2" and "4", item 8 is cleared even when 2+3-7 was negative, which leaves
            ' both 8 and 9 empty.
            If NStr(.Item("ShinkokushoKbn")) = "2" _
             Or NStr(.Item("ShinkokushoKbn")) = "4" Then
                .Item("IppanKingaku8") = DBNull.Value
            End If

            '10)
            .Item("IppanKingaku10") = RoundDown(NDec(.Item("IppanKingaku10")), -2)
            ' For codes "2" and "4", item 10 is cleared here, before items 11 and 12 read it.
            If NStr(.Item("ShinkokushoKbn")) = "2" _
             Or NStr(.Item("ShinkokushoKbn")) = "4" Then
                .Item("IppanKingaku10") = DBNull.Value
            End If

            '11)　所得金額
            '9-10
            If (NDec(.Item("IppanKingaku9")) - NDec(.Item("IppanKingaku10"))) >= 0 Then
                '11) 所得金額
                .Item("IppanKingaku11") = NDec(.Item("IppanKingaku9")) - NDec(.Item("IppanKingaku10"))
                ' Items 11 and 12 follow the same pattern as 8 and 9: one holds the positive
                ' difference rounded to hundreds and the other is DBNull.
                .Item("IppanKingaku11") = RoundDown(NDec(.Item("IppanKingaku11")), -2)
                '12) 欠損金額
                .Item("IppanKingaku12") = DBNull.Value
            Else
                '11) 所得金額
                .Item("IppanKingaku11") = DBNull.Value
                '12) 欠損金額
                .Item("IppanKingaku12") = NDec(.Item("IppanKingaku10")) - NDec(.Item("IppanKingaku9"))
                .Item("IppanKingaku12") = RoundDown(NDec(.Item("IppanKingaku12")), -2)
            End If
            If NStr(.Item("ShinkokushoKbn")) = "2" _
             Or NStr(.Item("ShinkokushoKbn")) = "4" Then
                .Item("IppanKingaku12") = DBNull.Value
            End If


            '14)　課税標準額
            '-8+11-12-13
            .Item("IppanKingaku14") = NDec(.Item("IppanKingaku8")) * -1 + NDec(.Item("IppanKingaku11")) - NDec(.Item("IppanKingaku12")) - NDec(.Item("IppanKingaku13"))
            ' Item 8 holds a positive shortfall, so it is negated here to count against the total.
            .Item("IppanKingaku14") = RoundDown(NDec(.Item("IppanKingaku14")), -2)
            ' For codes "1" and "2", items 13 and 14 are blanked after 14 has been computed.
            If NStr(.Item("ShinkokushoKbn")) = "1" _
             Or NStr(.Item("ShinkokushoKbn")) = "2" Then
                .Item("IppanKingaku13") = DBNull.Value
                .Item("IppanKingaku14") = DBNull.Value
            End If
            'マイナスなら項目自体をNull
            If NStr(.Item("ShinkokushoKbn")) = "4" _
            And NDec(.Item("IppanKingaku14")) < 0 Then
                ' A negative item 14 is cleared only for code "4"; code "3" keeps a negative
                ' value.
                .Item("IppanKingaku14") = DBNull.Value
            End If


            '17)
            .Item("IppanKingaku17") = NDec(.Item("IppanKingaku8"))
            ' Item 17 copies item 8 without rounding, so it can carry digits below hundreds.
            If NStr(.Item("ShinkokushoKbn")) = "2" _
             Or NStr(.Item("ShinkokushoKbn")) = "4" Then
                .Item("IppanKingaku17") = DBNull.Value
            End If

            '18)
            .Item("IppanKingaku18") = NDec(.Item("IppanKingaku9"))
            ' Item 18 is rounded again after copying item 9.
            .Item("IppanKingaku18") = RoundDown(NDec(.Item("IppanKingaku18")), -2)
            '19) 【17】×100分の25
            .Item("IppanKingaku19") = RoundDown(NDec(.Item("IppanKingaku17")) * 0.25D, 0)
            ' Item 19 is a quarter of item 17 with fractions dropped. It is not rounded to
            ' hundreds, unlike item 20.
            If NStr(.Item("ShinkokushoKbn")) = "2" _
             Or NStr(.Item("ShinkokushoKbn")) = "4" Then
                .Item("IppanKingaku19") = DBNull.Value
            End If

            '20) 【18】×100分の25
            .Item("IppanKingaku20") = RoundDown(NDec(.Item("IppanKingaku18")) * 0.25D, 0)
            ' For example, item 18 = 39,300 gives 9,825 on the line above, which becomes 9,800
            ' here.
            .Item("IppanKingaku20") = RoundDown(NDec(.Item("IppanKingaku20")), -2)
            '21)
            .Item("IppanKingaku21") = RoundDown(NDec(.Item("IppanKingaku21")), -2)
            If NStr(.Item("ShinkokushoKbn")) = "2" _
             Or NStr(.Item("ShinkokushoKbn")) = "4" Then
                .Item("IppanKingaku21") = DBNull.Value
            End If

            '22)　所得金額　【20】－【21】
            '23)　欠損金額　【21】－【20】
            If (NDec(.Item("IppanKingaku20")) - NDec(.Item("IppanKingaku21"))) >= 0 Then
                '22)　所得金額
                .Item("IppanKingaku22") = NDec(.Item("IppanKingaku20")) - NDec(.Item("IppanKingaku21"))
                ' Items 22 and 23 mirror items 11 and 12, using items 20 and 21 in place of 9 and
                ' 10.
                .Item("IppanKingaku22") = RoundDown(NDec(.Item("IppanKingaku22")), -2)
                '23)　欠損金額
                .Item("IppanKingaku23") = DBNull.Value
            Else
                '22)　所得金額
                .Item("IppanKingaku22") = DBNull.Value
                '23)　欠損金額　（【21】－【20】）
                .Item("IppanKingaku23") = NDec(.Item("IppanKingaku21")) - NDec(.Item("IppanKingaku20"))
                .Item("IppanKingaku23") = RoundDown(NDec(.Item("IppanKingaku23")), -2)
            End If
            If NStr(.Item("ShinkokushoKbn")) = "2" _
             Or NStr(.Item("ShinkokushoKbn")) = "4" Then
                .Item("IppanKingaku23") = DBNull.Value
            End If

            '25)　課税標準額　-【19】＋【22】－【23】－【24】
            .Item("IppanKingaku25") = NDec(.Item("IppanKingaku19")) * -1 + NDec(.Item("IppanKingaku22")) - NDec(.Item("IppanKingaku23")) - NDec(.Item("IppanKingaku24"))
            ' Item 19 is subtracted the same way item 8 was for item 14, and the clearing rules
            ' below copy those used for items 13 and 14.
            .Item("IppanKingaku25") = RoundDown(NDec(.Item("IppanKingaku25")), -2)
            If NStr(.Item("ShinkokushoKbn")) = "1" _
             Or NStr(.Item("ShinkokushoKbn")) = "2" Then
                .Item("IppanKingaku24") = DBNull.Value
                .Item("IppanKingaku25") = DBNull.Value
            End If
            'マイナスなら項目自体をNull
            If NStr(.Item("ShinkokushoKbn")) = "4" _
            And NDec(.Item("IppanKingaku25")) < 0 Then
                .Item("IppanKingaku25") = DBNull.Value
            End If

            '26)
            '(11+22)-(8+12+19+23)
            If NStr(.Item("ShinkokushoKbn")) = "1" _
            Or NStr(.Item("ShinkokushoKbn")) = "2" Then
                ' For codes "1" and "2", item 26 nets the positive-side items 11 and 22 against
                ' the shortfall and loss items 8, 12, 19 and 23.
                .Item("IppanKingaku26") = (NDec(.Item("IppanKingaku11")) + NDec(.Item("IppanKingaku22"))) - (NDec(.Item("IppanKingaku8")) + NDec(.Item("IppanKingaku12")) + NDec(.Item("IppanKingaku19")) + NDec(.Item("IppanKingaku23")))
            ElseIf NStr(.Item("ShinkokushoKbn")) = "3" _
            Or NStr(.Item("ShinkokushoKbn")) = "4" Then
                .Item("IppanKingaku26") = NDec(.Item("IppanKingaku14")) + NDec(.Item("IppanKingaku25"))
            End If
            '内容がマイナスである場合
            If (NStr(.Item("ShinkokushoKbn")) = "2" _
             Or NStr(.Item("ShinkokushoKbn")) = "4") _
             And NDec(.Item("IppanKingaku26")) < 0 Then
                ' Only codes "2" and "4" drop a negative item 26; codes "1" and "3" keep it.
                .Item("IppanKingaku26") = DBNull.Value
            End If

        End With

        '桁数チェック
        ds = DatasetLimitCheck(ds, "T_ShzShinkokushoIppan", 99999999999999D, -9999999999999D)

        ' The caller receives the data set returned by DatasetLimitCheck, which was given
        ' T_ShzShinkokushoIppan with an upper bound of fourteen nines and a lower bound of minus
        ' thirteen nines.
        Return ds

    End Function
#End Region

End Class
