' Fills in the simplified-taxation consumption tax return row in T_Shz6ShuShinkokushoKani from
' schedule rows already in the same DataSet, then derives its summary cells and clamps the
' results. ShinkokushoKbn is normalized first, and FuhyoYoshikiKbn in T_ShzBase then selects the
' source. A value of "1" reads T_Shz8perFhyo4Kani, and any other value reads T_Shz6ShuFhyo5Kani
' and the optional KazeiUriage table. Every copied cell has a matching *Kbn flag, and a set flag
' keeps the value already in the row. The later steps read cells written by earlier ones, so the
' order of blocks matters. The row is edited in place, passed through DatasetLimitCheck, narrowed
' by LimitCheck on the sales and rate columns, and returned.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzCalcLogic

    ''' <summary>
    ''' 消費税申告書(簡易課税用)
    ''' </summary>
    ''' <param name="userContext">次数情報を含むユーザーコンテキストデータ</param>
    ''' <param name="ds">帳票出力用データセット</param>
    ''' <returns>計算ロジックの実行が反映された帳票DataSet</returns>
    Public Function Shz6ShuShinkokushoKani(ByVal userContext As UserContextData _
                                                , ByVal ds As DataSet) As DataSet
        ' Every unqualified .Item inside this block reads or writes row 0 of the return table.
        ' That row and row 0 of each table fetched below must exist, or the indexer throws before
        ' any cell is written.
        With ds.Tables("T_Shz6ShuShinkokushoKani").Rows(0)
            Dim fhyo As DataRow
            Dim fuhyoYoshiki As DataRow
            ' The Fhyo4 row supplies the line amounts, taxable-standard amounts and local-tax
            ' inputs when FuhyoYoshikiKbn is "1". Both Fhyo5 rows are fetched unconditionally even
            ' though each is read only on one path.
            fhyo = ds.Tables("T_Shz8perFhyo4Kani").Rows(0)
            Dim uriageFhyo As DataRow
            uriageFhyo = ds.Tables("T_Shz6ShuFhyo5Kani").Rows(0)
            Dim uriageFhyo_2 As DataRow
            uriageFhyo_2 = ds.Tables("T_Shz6ShuFhyo5_2Kani").Rows(0)
            fuhyoYoshiki = ds.Tables("T_ShzBase").Rows(0)

            Dim cmmKomonsakiInfo As DataRow
            ' Only the HojinKojinKbn and JigyobunruiKbn flags of this client row are read. They
            ' gate the optional sales table and the per-category sales and rate columns.
            cmmKomonsakiInfo = ds.Tables("M_CmmKomonsakiInfo").Rows(0)

            '申告書区分の制限チェック
            If NStr(.Item("ShinkokushoKbn")) <> "1" AndAlso _
                NStr(.Item("ShinkokushoKbn")) <> "2" AndAlso _
                NStr(.Item("ShinkokushoKbn")) <> "3" AndAlso _
                NStr(.Item("ShinkokushoKbn")) <> "4" Then
                ' Anything outside "1" to "4", including null or blank, is replaced with "1". The
                ' later branches therefore only ever see these four codes.
                .Item("ShinkokushoKbn") = "1"
            End If

            If NStr(.Item("ShinkokushoKbn")) <> "2" AndAlso _
                NStr(.Item("ShinkokushoKbn")) <> "4" Then
                ' The interim period range is kept only for codes "2" and "4". The same two codes
                ' are later used to zero the refund-side and interim cells.
                .Item("FromChukanShinkokuKikan") = DBNull.Value
                .Item("ToChukanShinkokuKikan") = DBNull.Value
            End If

            ' Empty taxable period bounds default to the client's fiscal year from the user
            ' context. Values that are already present are never overwritten.
            If .Item("FromKazeiKikan") Is DBNull.Value Then
                .Item("FromKazeiKikan") = userContext.Komonsaki.FromJigyoNendo
            End If

            If .Item("ToKazeiKikan") Is DBNull.Value Then
                .Item("ToKazeiKikan") = userContext.Komonsaki.ToJigyoNendo
            End If

            ' Used only to sum the two local-tax base amounts for codes "2" and "4".
            Dim kingakuKeisan As Decimal

            ' Format "1" path. Amounts come from the Fhyo4 schedule row, and the Fhyo5_2 row
            ' supplies sales per category.
            If NStr(fuhyoYoshiki.Item("FuhyoYoshikiKbn")) = "1" Then
                If Not NBool(.Item("KaniKingaku1Kbn")) Then .Item("KaniKingaku1") = NDec(fhyo.Item("Fhyo4Kingaku1D"))
                If Not NBool(.Item("KaniKingaku2Kbn")) Then .Item("KaniKingaku2") = NDec(fhyo.Item("Fhyo4Kingaku2D"))
                If Not NBool(.Item("KaniKingaku3Kbn")) Then .Item("KaniKingaku3") = NDec(fhyo.Item("Fhyo4Kingaku3D"))
                If Not NBool(.Item("KaniKingaku4Kbn")) Then .Item("KaniKingaku4") = NDec(fhyo.Item("Fhyo4Kingaku4D"))
                If Not NBool(.Item("KaniKingaku5Kbn")) Then .Item("KaniKingaku5") = NDec(fhyo.Item("Fhyo4Kingaku5D"))
                If Not NBool(.Item("KaniKingaku6Kbn")) Then .Item("KaniKingaku6") = NDec(fhyo.Item("Fhyo4Kingaku6D"))

                ' The taxable sales table is optional. KaniKingaku15 is copied only when
                ' HojinKojinKbn is set and the table is present, and otherwise it keeps its
                ' current value.
                If NBool(cmmKomonsakiInfo.Item("HojinKojinKbn")) Then
                    If ds.Tables.Contains("T_Shz8perKazeiUriage") Then
                        Dim uriageF As DataRow
                        uriageF = ds.Tables("T_Shz8perKazeiUriage").Rows(0)

                        If Not NBool(.Item("KaniKingaku15Kbn")) Then .Item("KaniKingaku15") = NDec(uriageF.Item("KazeiUriageKingaku16"))
                    End If
                End If

                If Not NBool(.Item("KaniKingaku17Kbn")) Then
                    If NDec(fhyo.Item("Fhyo4Kingaku13D")) < 0 Then
                        .Item("KaniKingaku17") = NDec(fhyo.Item("Fhyo4Kingaku13D")) * -1
                        If Not NBool(.Item("KaniKingaku18kbn")) Then
                            .Item("KaniKingaku18") = 0
                        Else
                            .Item("KaniKingaku17") = 0
                        End If
                    ElseIf NDec(fhyo.Item("Fhyo4Kingaku13D")) >= 0 Then
                        .Item("KaniKingaku17") = 0
                        If Not NBool(.Item("KaniKingaku18kbn")) Then
                            .Item("KaniKingaku18") = RoundDown(NDec(fhyo.Item("Fhyo4Kingaku13D")), -2)
                        End If
                    End If
                Else
                    If Not NBool(.Item("KaniKingaku18Kbn")) Then
                        .Item("KaniKingaku18") = 0
                    End If
                End If

                If Not NBool(.Item("KaniKingaku17Kbn")) Then
                    If NDec(fhyo.Item("Fhyo4Kingaku16D")) < 0 Then
                        .Item("KaniKingaku19") = NDec(fhyo.Item("Fhyo4Kingaku16D")) * -1
                        If Not NBool(.Item("KaniKingaku18Kbn")) Then
                            .Item("KaniKingaku20") = 0
                        Else
                            .Item("KaniKingaku19") = 0
                            .Item("KaniKingaku20") = RoundDown(NDec(.Item("KaniKingaku18")) * 17 / 63, -2)
                        End If
                    Else
                        .Item("KaniKingaku19") = 0
                        If Not NBool(.Item("KaniKingaku18Kbn")) Then
                            .Item("KaniKingaku20") = RoundDown(NDec(fhyo.Item("Fhyo4Kingaku16D")), -2)
                        Else
                            .Item("KaniKingaku20") = RoundDown(NDec(.Item("KaniKingaku18")) * 17 / 63, -2)
                        End If
                    End If
                Else
                    .Item("KaniKingaku19") = RoundDown(NDec(.Item("KaniKingaku17")) * 17 / 63, 0)
                    If Not NBool(.Item("KaniKingaku18Kbn")) Then
                        .Item("KaniKingaku20") = 0
                    Else
                        .Item("KaniKingaku20") = RoundDown(NDec(.Item("KaniKingaku18")) * 17 / 63, -2)
                    End If
                End If

                '課税売上の計算(単位＝千円)
                If NBool(cmmKomonsakiInfo.Item("JigyobunruiKbn")) Then
                    If Not NBool(.Item("KazeiUriage1KingakuKbn")) Then
                        .Item("KazeiUriage1Kingaku") = ToHalfAjust(NDec(uriageFhyo_2.Item("Fhyo5_2Kingaku7D")) / 1000, 0)
                    End If
                    If Not NBool(.Item("KazeiUriage2KingakuKbn")) Then
                        .Item("KazeiUriage2Kingaku") = ToHalfAjust(NDec(uriageFhyo_2.Item("Fhyo5_2Kingaku8D")) / 1000, 0)
                    End If
                    If Not NBool(.Item("KazeiUriage3KingakuKbn")) Then
                        .Item("KazeiUriage3Kingaku") = ToHalfAjust(NDec(uriageFhyo_2.Item("Fhyo5_2Kingaku9D")) / 1000, 0)
                    End If
                    If Not NBool(.Item("KazeiUriage4KingakuKbn")) Then
                        .Item("KazeiUriage4Kingaku") = ToHalfAjust(NDec(uriageFhyo_2.Item("Fhyo5_2Kingaku10D")) / 1000, 0)
                    End If
                    If Not NBool(.Item("KazeiUriage5KingakuKbn")) Then
                        .Item("KazeiUriage5Kingaku") = ToHalfAjust(NDec(uriageFhyo_2.Item("Fhyo5_2Kingaku11D")) / 1000, 0)
                    End If
                    If Not NBool(.Item("KazeiUriage6KingakuKbn")) Then
                        .Item("KazeiUriage6Kingaku") = ToHalfAjust(NDec(uriageFhyo_2.Item("Fhyo5_2Kingaku12D")) / 1000, 0)
                    End If

                    '課税売上割合欄
                    If Not NBool(.Item("KazeiUriage1RateKbn")) Then .Item("KazeiUriage1Rate") = NDec(uriageFhyo_2.Item("Fhyo5_2Kingaku7DWariai"))
                    If Not NBool(.Item("KazeiUriage2RateKbn")) Then .Item("KazeiUriage2Rate") = NDec(uriageFhyo_2.Item("Fhyo5_2Kingaku8DWariai"))
                    If Not NBool(.Item("KazeiUriage3RateKbn")) Then .Item("KazeiUriage3Rate") = NDec(uriageFhyo_2.Item("Fhyo5_2Kingaku9DWariai"))
                    If Not NBool(.Item("KazeiUriage4RateKbn")) Then .Item("KazeiUriage4Rate") = NDec(uriageFhyo_2.Item("Fhyo5_2Kingaku10DWariai"))
                    If Not NBool(.Item("KazeiUriage5RateKbn")) Then .Item("KazeiUriage5Rate") = NDec(uriageFhyo_2.Item("Fhyo5_2Kingaku11DWariai"))
                    If Not NBool(.Item("KazeiUriage6RateKbn")) Then .Item("KazeiUriage6Rate") = NDec(uriageFhyo_2.Item("Fhyo5_2Kingaku12DWariai"))
                End If

                ' 課税標準金額（３％適用分）(単位＝千円)'自動作成金額1-(A)
                If Not NBool(.Item("KazeiHyojun3PKingakuKbn")) Then
                    ' Unlike the sales columns above, which use ToHalfAjust, the taxable-standard
                    ' amounts use RoundDown after dividing by 1000.
                    .Item("KazeiHyojun3PKingaku") = RoundDown(NDec(fhyo.Item("Fhyo4Kingaku1A")) / 1000, 0)
                End If

                '課税標準金額（４％適用分）(単位＝千円)'自動作成金額1-(B)
                If Not NBool(.Item("KazeiHyojun4PKingakuKbn")) Then
                    .Item("KazeiHyojun4PKingaku") = RoundDown(NDec(fhyo.Item("Fhyo4Kingaku1B")) / 1000, 0)
                End If
                '課税標準金額（６．３％適用分）(単位＝千円)'自動作成金額1-(C)
                If Not NBool(.Item("KazeiHyojun6_3PKingakuKbn")) Then
                    .Item("KazeiHyojun6_3PKingaku") = RoundDown(NDec(fhyo.Item("Fhyo4Kingaku1C")) / 1000, 0)
                End If

                ' 消費税額（３％適用分）（単位：円）'2013.01.16 自動作成に
                If Not NBool(.Item("Shohizei3PKingakuKbn")) Then .Item("Shohizei3PKingaku") = NDec(fhyo.Item("Fhyo4Kingaku2A"))
                ' 消費税額（４％適用分）（単位：円）'2013.01.16 自動作成に
                If Not NBool(.Item("Shohizei4PKingakuKbn")) Then .Item("Shohizei4PKingaku") = NDec(fhyo.Item("Fhyo4Kingaku2B"))
                ' 消費税額（６．３％適用分）（単位：円）'2013.01.16 自動作成に
                If Not NBool(.Item("Shohizei6_3PKingakuKbn")) Then .Item("Shohizei6_3PKingaku") = NDec(fhyo.Item("Fhyo4Kingaku2C"))

                ' 地方消費税の課税標準となる消費税額（４％適用分）（単位：円）
                If Not NBool(.Item("ChihoShohizei4PKingakuKbn")) Then
                    ' The local-tax base for each rate is the rate's column 12 minus its column 11
                    ' on Fhyo4, and the result can be negative.
                    Dim Kingaku12 As Decimal
                    Dim Kingaku11 As Decimal
                    Kingaku12 = NDec(fhyo.Item("Fhyo4Kingaku12B"))
                    Kingaku11 = NDec(fhyo.Item("Fhyo4Kingaku11B"))
                    .Item("ChihoShohizei4PKingaku") = Kingaku12 - Kingaku11
                End If
                ' 地方消費税の課税標準となる消費税額（６．３％適用分）（単位：円）
                If Not NBool(.Item("ChihoShohizei6_3PKingakuKbn")) Then
                    Dim Kingaku12 As Decimal
                    Dim Kingaku11 As Decimal
                    Kingaku12 = NDec(fhyo.Item("Fhyo4Kingaku12C"))
                    Kingaku11 = NDec(fhyo.Item("Fhyo4Kingaku11C"))
                    .Item("ChihoShohizei6_3PKingaku") = Kingaku12 - Kingaku11
                End If

                ' For codes "2" and "4", both local-tax bases are zeroed when their combined total
                ' is zero or less. Each base is zeroed only if its own flag is clear, so a flagged
                ' base keeps a negative value.
                If (NStr(.Item("ShinkokushoKbn")) = "2" OrElse NStr(.Item("ShinkokushoKbn")) = "4") Then
                    kingakuKeisan = NDec(.Item("ChihoShohizei4PKingaku")) + NDec(.Item("ChihoShohizei6_3PKingaku"))
                    If kingakuKeisan <= 0 Then
                        If Not NBool(.Item("ChihoShohizei4PKingakuKbn")) Then
                            .Item("ChihoShohizei4PKingaku") = 0
                        End If
                        If Not NBool(.Item("ChihoShohizei6_3PKingakuKbn")) Then
                            .Item("ChihoShohizei6_3PKingaku") = 0
                        End If
                    End If
                End If
            Else
                ' Other-format path. KaniKingaku1 and KaniKingaku15 are both filled from
                ' KazeiUriageKingaku17 of the optional sales table, and only when HojinKojinKbn is
                ' set and that table exists.
                If NBool(cmmKomonsakiInfo.Item("HojinKojinKbn")) Then
                    If ds.Tables.Contains("T_ShzV272KazeiUriage") Then
                        Dim uriageF27 As DataRow
                        uriageF27 = ds.Tables("T_ShzV272KazeiUriage").Rows(0)

                        If Not NBool(.Item("KaniKingaku1Kbn")) Then .Item("KaniKingaku1") = NDec(uriageF27.Item("KazeiUriageKingaku17"))
                        If Not NBool(.Item("KaniKingaku15Kbn")) Then .Item("KaniKingaku15") = NDec(uriageF27.Item("KazeiUriageKingaku17"))
                    End If
                End If
                '課税売上の計算(単位＝千円)
                If NBool(cmmKomonsakiInfo.Item("JigyobunruiKbn")) Then
                    ' On this path each category's sales is taken from Fhyo5KazeiUriage7 to 12 in
                    ' thousands, and a negative result is replaced with 0. The format "1" path
                    ' does not clamp these values.
                    If Not NBool(.Item("KazeiUriage1KingakuKbn")) Then
                        .Item("KazeiUriage1Kingaku") = ToHalfAjust(NDec(uriageFhyo.Item("Fhyo5KazeiUriage7")) / 1000, 0)
                        If NDec(.Item("KazeiUriage1Kingaku")) < 0 Then
                            .Item("KazeiUriage1Kingaku") = 0
                        End If
                    End If
                    If Not NBool(.Item("KazeiUriage2KingakuKbn")) Then
                        .Item("KazeiUriage2Kingaku") = ToHalfAjust(NDec(uriageFhyo.Item("Fhyo5KazeiUriage8")) / 1000, 0)
                        If NDec(.Item("KazeiUriage2Kingaku")) < 0 Then
                            .Item("KazeiUriage2Kingaku") = 0
                        End If
                    End If
                    If Not NBool(.Item("KazeiUriage3KingakuKbn")) Then
                        .Item("KazeiUriage3Kingaku") = ToHalfAjust(NDec(uriageFhyo.Item("Fhyo5KazeiUriage9")) / 1000, 0)
                        If NDec(.Item("KazeiUriage3Kingaku")) < 0 Then
                            .Item("KazeiUriage3Kingaku") = 0
                        End If
                    End If
                    If Not NBool(.Item("KazeiUriage4KingakuKbn")) Then
                        .Item("KazeiUriage4Kingaku") = ToHalfAjust(NDec(uriageFhyo.Item("Fhyo5KazeiUriage10")) / 1000, 0)
                        If NDec(.Item("KazeiUriage4Kingaku")) < 0 Then
                            .Item("KazeiUriage4Kingaku") = 0
                        End If
                    End If
                    If Not NBool(.Item("KazeiUriage5KingakuKbn")) Then
                        .Item("KazeiUriage5Kingaku") = ToHalfAjust(NDec(uriageFhyo.Item("Fhyo5KazeiUriage11")) / 1000, 0)
                        If NDec(.Item("KazeiUriage5Kingaku")) < 0 Then
                            .Item("KazeiUriage5Kingaku") = 0
                        End If
                    End If
                    If Not NBool(.Item("KazeiUriage6KingakuKbn")) Then
                        .Item("KazeiUriage6Kingaku") = ToHalfAjust(NDec(uriageFhyo.Item("Fhyo5KazeiUriage12")) / 1000, 0)
                        If NDec(.Item("KazeiUriage6Kingaku")) < 0 Then
                            .Item("KazeiUriage6Kingaku") = 0
                        End If
                    End If
                    '課税売上割合欄 
                    If Not NBool(.Item("KazeiUriage1RateKbn")) Then .Item("KazeiUriage1Rate") = NDec(uriageFhyo.Item("Fhyo5UriageRate7"))
                    If Not NBool(.Item("KazeiUriage2RateKbn")) Then .Item("KazeiUriage2Rate") = NDec(uriageFhyo.Item("Fhyo5UriageRate8"))
                    If Not NBool(.Item("KazeiUriage3RateKbn")) Then .Item("KazeiUriage3Rate") = NDec(uriageFhyo.Item("Fhyo5UriageRate9"))
                    If Not NBool(.Item("KazeiUriage4RateKbn")) Then .Item("KazeiUriage4Rate") = NDec(uriageFhyo.Item("Fhyo5UriageRate10"))
                    If Not NBool(.Item("KazeiUriage5RateKbn")) Then .Item("KazeiUriage5Rate") = NDec(uriageFhyo.Item("Fhyo5UriageRate11"))
                    If Not NBool(.Item("KazeiUriage6RateKbn")) Then .Item("KazeiUriage6Rate") = NDec(uriageFhyo.Item("Fhyo5UriageRate12"))
                End If
            End If
            ' When JigyobunruiKbn is clear, whatever rate each unflagged category holds is
            ' recomputed from the six sales amounts in thousands, whichever format ran above.
            If Not NBool(cmmKomonsakiInfo.Item("JigyobunruiKbn")) Then
                Dim totalKingaku As Decimal = 0
                ' Negative amounts count as 0 in the total. Each rate below still divides its own
                ' raw amount, so a negative amount gives a negative rate, which is then clamped to
                ' 0.
                totalKingaku = _
                    NDec(IIf(NDec(.Item("KazeiUriage1Kingaku")) < 0, 0D, .Item("KazeiUriage1Kingaku"))) + _
                    NDec(IIf(NDec(.Item("KazeiUriage2Kingaku")) < 0, 0D, .Item("KazeiUriage2Kingaku"))) + _
                    NDec(IIf(NDec(.Item("KazeiUriage3Kingaku")) < 0, 0D, .Item("KazeiUriage3Kingaku"))) + _
                    NDec(IIf(NDec(.Item("KazeiUriage4Kingaku")) < 0, 0D, .Item("KazeiUriage4Kingaku"))) + _
                    NDec(IIf(NDec(.Item("KazeiUriage5Kingaku")) < 0, 0D, .Item("KazeiUriage5Kingaku"))) + _
                    NDec(IIf(NDec(.Item("KazeiUriage6Kingaku")) < 0, 0D, .Item("KazeiUriage6Kingaku")))

                ' A zero total zeroes the unflagged rates, which also avoids dividing by zero
                ' below.
                If totalKingaku = 0 Then
                    If Not NBool(.Item("KazeiUriage1RateKbn")) Then .Item("KazeiUriage1Rate") = 0
                    If Not NBool(.Item("KazeiUriage2RateKbn")) Then .Item("KazeiUriage2Rate") = 0
                    If Not NBool(.Item("KazeiUriage3RateKbn")) Then .Item("KazeiUriage3Rate") = 0
                    If Not NBool(.Item("KazeiUriage4RateKbn")) Then .Item("KazeiUriage4Rate") = 0
                    If Not NBool(.Item("KazeiUriage5RateKbn")) Then .Item("KazeiUriage5Rate") = 0
                    If Not NBool(.Item("KazeiUriage6RateKbn")) Then .Item("KazeiUriage6Rate") = 0
                Else
                    If Not NBool(.Item("KazeiUriage1RateKbn")) Then
                        ' Each rate is the category's share of the total as a percent, using
                        ' RoundDown to 1 digit, then clamped to 0 to 100. For example, amounts 300
                        ' and 700 give a total of 1000 and rates of 30 and 70.
                        .Item("KazeiUriage1Rate") = RoundDown(NDec(.Item("KazeiUriage1Kingaku")) / totalKingaku * 100, 1)
                        If (NDec(.Item("KazeiUriage1Rate")) < 0) Then
                            .Item("KazeiUriage1Rate") = 0
                        ElseIf (NDec(.Item("KazeiUriage1Rate")) > 100) Then
                            .Item("KazeiUriage1Rate") = 100
                        End If
                    End If
                    If Not NBool(.Item("KazeiUriage2RateKbn")) Then
                        .Item("KazeiUriage2Rate") = RoundDown(NDec(.Item("KazeiUriage2Kingaku")) / totalKingaku * 100, 1)
                        If (NDec(.Item("KazeiUriage2Rate")) < 0) Then
                            .Item("KazeiUriage2Rate") = 0
                        ElseIf (NDec(.Item("KazeiUriage2Rate")) > 100) Then
                            .Item("KazeiUriage2Rate") = 100
                        End If
                    End If
                    If Not NBool(.Item("KazeiUriage3RateKbn")) Then
                        .Item("KazeiUriage3Rate") = RoundDown(NDec(.Item("KazeiUriage3Kingaku")) / totalKingaku * 100, 1)
                        If (NDec(.Item("KazeiUriage3Rate")) < 0) Then
                            .Item("KazeiUriage3Rate") = 0
                        ElseIf (NDec(.Item("KazeiUriage3Rate")) > 100) Then
                            .Item("KazeiUriage3Rate") = 100
                        End If
                    End If
                    If Not NBool(.Item("KazeiUriage4RateKbn")) Then
                        .Item("KazeiUriage4Rate") = RoundDown(NDec(.Item("KazeiUriage4Kingaku")) / totalKingaku * 100, 1)
                        If (NDec(.Item("KazeiUriage4Rate")) < 0) Then
                            .Item("KazeiUriage4Rate") = 0
                        ElseIf (NDec(.Item("KazeiUriage4Rate")) > 100) Then
                            .Item("KazeiUriage4Rate") = 100
                        End If
                    End If
                    If Not NBool(.Item("KazeiUriage5RateKbn")) Then
                        .Item("KazeiUriage5Rate") = RoundDown(NDec(.Item("KazeiUriage5Kingaku")) / totalKingaku * 100, 1)
                        If (NDec(.Item("KazeiUriage5Rate")) < 0) Then
                            .Item("KazeiUriage5Rate") = 0
                        ElseIf (NDec(.Item("KazeiUriage5Rate")) > 100) Then
                            .Item("KazeiUriage5Rate") = 100
                        End If
                    End If
                    If Not NBool(.Item("KazeiUriage6RateKbn")) Then
                        .Item("KazeiUriage6Rate") = RoundDown(NDec(.Item("KazeiUriage6Kingaku")) / totalKingaku * 100, 1)
                        If (NDec(.Item("KazeiUriage6Rate")) < 0) Then
                            .Item("KazeiUriage6Rate") = 0
                        ElseIf (NDec(.Item("KazeiUriage6Rate")) > 100) Then
                            .Item("KazeiUriage6Rate") = 100
                        End If
                    End If
                End If
            End If

            .Item("KaniKingaku1") = RoundDown(NDec(.Item("KaniKingaku1")), -3)
            If NStr(fuhyoYoshiki.Item("FuhyoYoshikiKbn")) <> "1" Then
                If Not NBool(.Item("KaniKingaku2Kbn")) Then
                    .Item("KaniKingaku2") = RoundDown(NDec(.Item("KaniKingaku1")) * 6.3D / 100, 0)
                End If
                If Not NBool(.Item("KaniKingaku3Kbn")) Then .Item("KaniKingaku3") = NDec(uriageFhyo.Item("Fhyo5Kingaku2"))
                If Not NBool(.Item("KaniKingaku4Kbn")) Then
                    If NBool(cmmKomonsakiInfo.Item("JigyobunruiKbn")) Then
                        .Item("KaniKingaku4") = NDec(uriageFhyo.Item("Fhyo5Sanshutsu37"))
                    Else
                        .Item("KaniKingaku4") = NDec(uriageFhyo.Item("Fhyo5Kingaku5"))
                    End If
                End If
                If Not NBool(.Item("KaniKingaku5Kbn")) Then .Item("KaniKingaku5") = NDec(uriageFhyo.Item("Fhyo5Kingaku3"))
            End If

            .Item("KaniKingaku7") = NDec(.Item("KaniKingaku4")) + NDec(.Item("KaniKingaku5")) + NDec(.Item("KaniKingaku6"))

            If NDec(.Item("KaniKingaku2")) + NDec(.Item("KaniKingaku3")) - NDec(.Item("KaniKingaku7")) < 0 Then
                .Item("KaniKingaku8") = NDec(.Item("KaniKingaku7")) - NDec(.Item("KaniKingaku2")) - NDec(.Item("KaniKingaku3"))
                .Item("KaniKingaku9") = 0
            Else
                .Item("KaniKingaku8") = 0
                .Item("KaniKingaku9") = RoundDown(NDec(.Item("KaniKingaku2")) + NDec(.Item("KaniKingaku3")) - NDec(.Item("KaniKingaku7")), -2)
            End If

            If NStr(.Item("shinkokushokbn")) = "2" OrElse NStr(.Item("shinkokushokbn")) = "4" Then
                .Item("KaniKingaku8") = 0
            End If
            .Item("KaniKingaku10") = RoundDown(NDec(.Item("KaniKingaku10")), -2)

            If NStr(.Item("ShinkokushoKbn")) = "2" OrElse NStr(.Item("ShinkokushoKbn")) = "4" Then
                .Item("KaniKingaku10") = 0
            End If

            If NDec(.Item("KaniKingaku9")) - NDec(.Item("KaniKingaku10")) >= 0 Then
                .Item("KaniKingaku11") = RoundDown(NDec(.Item("KaniKingaku9")) - NDec(.Item("KaniKingaku10")), -2)
                .Item("KaniKingaku12") = 0
            Else
                .Item("KaniKingaku11") = 0
                .Item("KaniKingaku12") = RoundDown(NDec(.Item("KaniKingaku10")) - NDec(.Item("KaniKingaku9")), -2)
            End If

            If NStr(.Item("shinkokushokbn")) = "2" OrElse NStr(.Item("shinkokushokbn")) = "4" Then
                .Item("KaniKingaku12") = 0
            End If

            .Item("KaniKingaku14") = RoundDown(NDec(.Item("KaniKingaku8")) * -1 + NDec(.Item("KaniKingaku11")) - NDec(.Item("KaniKingaku12")) - NDec(.Item("KaniKingaku13")), -2)
            If NStr(.Item("ShinkokushoKbn")) = "1" OrElse NStr(.Item("ShinkokushoKbn")) = "2" Then
                .Item("KaniKingaku13") = 0
                .Item("KaniKingaku14") = 0
            End If

            ' 2015.10.07 Add Start
            ' 申告書区分が"4"(還付申告(一般用)) の場合、格子番号14 の値が負数なら 0 を設定
            If NStr(.Item("ShinkokushoKbn")) = "4" Then
                If NDec(.Item("KaniKingaku14")) < 0 Then
                    .Item("KaniKingaku14") = 0
                End If
            End If
            ' 2015.10.07 Add End

            If NStr(fuhyoYoshiki.Item("FuhyoYoshikiKbn")) <> "1" Then
                If Not NBool(.Item("KaniKingaku17Kbn")) AndAlso Not NBool(.Item("KaniKingaku18Kbn")) Then
                    .Item("KaniKingaku17") = NDec(.Item("KaniKingaku8"))
                    .Item("KaniKingaku18") = NDec(.Item("KaniKingaku9"))
                Else
                    If Not NBool(.Item("KaniKingaku17Kbn")) Then
                        .Item("KaniKingaku17") = 0
                    End If
                    If Not NBool(.Item("KaniKingaku18Kbn")) Then
                        .Item("KaniKingaku18") = 0
                    End If
                End If
                .Item("KaniKingaku19") = RoundDown(NDec(.Item("KaniKingaku17")) * 17 / 63, 0)
                .Item("KaniKingaku20") = RoundDown(NDec(.Item("KaniKingaku18")) * 17 / 63, -2)
            End If
            If NStr(.Item("ShinkokushoKbn")) = "2" OrElse NStr(.Item("ShinkokushoKbn")) = "4" Then
                .Item("KaniKingaku17") = 0
                .Item("KaniKingaku19") = 0
            End If

            .Item("KaniKingaku18") = RoundDown(NDec(.Item("KaniKingaku18")), -2)
            .Item("KaniKingaku21") = RoundDown(NDec(.Item("KaniKingaku21")), -2)

            If NStr(.Item("ShinkokushoKbn")) = "2" OrElse NStr(.Item("ShinkokushoKbn")) = "4" Then
                .Item("KaniKingaku21") = 0
            End If

            If NDec(.Item("KaniKingaku20")) - NDec(.Item("KaniKingaku21")) >= 0 Then
                .Item("KaniKingaku22") = RoundDown(NDec(.Item("KaniKingaku20")) - NDec(.Item("KaniKingaku21")), -2)
                .Item("KaniKingaku23") = 0
            Else
                .Item("KaniKingaku22") = 0
                .Item("KaniKingaku23") = RoundDown((NDec(.Item("KaniKingaku20")) - NDec(.Item("KaniKingaku21"))) * -1, -2)
            End If
            If NStr(.Item("ShinkokushoKbn")) = "2" OrElse NStr(.Item("ShinkokushoKbn")) = "4" Then
                .Item("KaniKingaku23") = 0
            End If
            .Item("KaniKingaku25") = RoundDown(NDec(.Item("KaniKingaku19")) * -1 + NDec(.Item("KaniKingaku22")) - NDec(.Item("KaniKingaku23")) - NDec(.Item("KaniKingaku24")), -2)
            If NStr(.Item("ShinkokushoKbn")) = "1" OrElse NStr(.Item("ShinkokushoKbn")) = "2" Then
                .Item("KaniKingaku24") = 0
                .Item("KaniKingaku25") = 0
            End If

            ' 2015.10.07 Add Start
            ' 申告書区分が"4"(還付申告(一般用)) の場合、格子番号25 の値が負数なら 0 を設定
            If NStr(.Item("ShinkokushoKbn")) = "4" Then
                If NDec(.Item("KaniKingaku25")) < 0 Then
                    .Item("KaniKingaku25") = 0
                End If
            End If
            ' 2015.10.07 Add End

            If NStr(.Item("ShinkokushoKbn")) = "1" OrElse NStr(.Item("ShinkokushoKbn")) = "2" Then
                .Item("KaniKingaku26") = NDec(.Item("KaniKingaku11")) + NDec(.Item("KaniKingaku22")) - (NDec(.Item("KaniKingaku8")) + NDec(.Item("KaniKingaku12")) + NDec(.Item("KaniKingaku19")) + NDec(.Item("KaniKingaku23")))
            ElseIf NStr(.Item("ShinkokushoKbn")) = "3" OrElse NStr(.Item("ShinkokushoKbn")) = "4" Then
                .Item("KaniKingaku26") = NDec(.Item("KaniKingaku14")) + NDec(.Item("KaniKingaku25"))
            End If

            If NStr(.Item("ShinkokushoKbn")) = "2" OrElse NStr(.Item("ShinkokushoKbn")) = "4" Then
                If NDec(.Item("KaniKingaku26")) < 0 Then
                    .Item("KaniKingaku26") = 0
                End If
            End If

            If NStr(fuhyoYoshiki.Item("FuhyoYoshikiKbn")) <> "1" Then
                If Not NBool(.Item("KazeiHyojun3PKingakuKbn")) Then .Item("KazeiHyojun3PKingaku") = 0
                If Not NBool(.Item("KazeiHyojun4PKingakuKbn")) Then .Item("KazeiHyojun4PKingaku") = 0
                If Not NBool(.Item("KazeiHyojun6_3PKingakuKbn")) Then .Item("KazeiHyojun6_3PKingaku") = RoundDown(NDec(.Item("kaniKingaku1")) / 1000, 0) ' 課税標準額（６．３％適用分）
                If Not NBool(.Item("Shohizei3PKingakuKbn")) Then .Item("Shohizei3PKingaku") = 0
                If Not NBool(.Item("Shohizei4PKingakuKbn")) Then .Item("Shohizei4PKingaku") = 0
                If Not NBool(.Item("Shohizei6_3PKingakuKbn")) Then .Item("Shohizei6_3PKingaku") = NDec(.Item("kaniKingaku2")) ' 消費税額（６．３％適用分）

                If Not NBool(.Item("ChihoShohizei4PKingakuKbn")) Then .Item("ChihoShohizei4PKingaku") = 0
                If Not NBool(.Item("ChihoShohizei6_3PKingakuKbn")) Then .Item("ChihoShohizei6_3PKingaku") = NDec(.Item("kaniKingaku18")) - NDec(.Item("kaniKingaku17")) ' 地方消費税の課税標準となる消費税額（６．３％適用分）
                If (NStr(.Item("ShinkokushoKbn")) = "2" OrElse NStr(.Item("ShinkokushoKbn")) = "4") Then
                    If NDec(.Item("ChihoShohizei6_3PKingaku")) <= 0 AndAlso Not NBool(.Item("ChihoShohizei6_3PKingakuKbn")) Then
                        .Item("ChihoShohizei6_3PKingaku") = 0
                    End If
                End If
            End If

        End With


        ' The whole return table is passed through DatasetLimitCheck with bounds of
        ' ±99,999,999,999,999, and the returned DataSet replaces ds. The row below is therefore
        ' fetched again from that result.
        ds = DatasetLimitCheck(ds, "T_Shz6ShuShinkokushoKani" _
                , 99999999999999D, -99999999999999D)

        With ds.Tables("T_Shz6ShuShinkokushoKani").Rows(0)
            ' The per-category sales amounts, held in thousands, get the narrower bound of
            ' ±99,999,999,999.
            .Item("KazeiUriage1Kingaku") = LimitCheck(.Item("KazeiUriage1Kingaku"), 99999999999D, -99999999999D)
            .Item("KazeiUriage2Kingaku") = LimitCheck(.Item("KazeiUriage2Kingaku"), 99999999999D, -99999999999D)
            .Item("KazeiUriage3Kingaku") = LimitCheck(.Item("KazeiUriage3Kingaku"), 99999999999D, -99999999999D)
            .Item("KazeiUriage4Kingaku") = LimitCheck(.Item("KazeiUriage4Kingaku"), 99999999999D, -99999999999D)
            .Item("KazeiUriage5Kingaku") = LimitCheck(.Item("KazeiUriage5Kingaku"), 99999999999D, -99999999999D)
            .Item("KazeiUriage6Kingaku") = LimitCheck(.Item("KazeiUriage6Kingaku"), 99999999999D, -99999999999D)
            ' The rates are bounded to 0 to 999.9. This also covers flagged rates and format "1"
            ' rates copied as stored, which skipped the 0 to 100 clamp above.
            .Item("KazeiUriage1Rate") = LimitCheck(.Item("KazeiUriage1Rate"), 999.9D, 0D)
            .Item("KazeiUriage2Rate") = LimitCheck(.Item("KazeiUriage2Rate"), 999.9D, 0D)
            .Item("KazeiUriage3Rate") = LimitCheck(.Item("KazeiUriage3Rate"), 999.9D, 0D)
            .Item("KazeiUriage4Rate") = LimitCheck(.Item("KazeiUriage4Rate"), 999.9D, 0D)
            .Item("KazeiUriage5Rate") = LimitCheck(.Item("KazeiUriage5Rate"), 999.9D, 0D)
            .Item("KazeiUriage6Rate") = LimitCheck(.Item("KazeiUriage6Rate"), 999.9D, 0D)

        End With

        ' The caller receives the DataSet returned by DatasetLimitCheck, with the return row
        ' updated as above.
        Return ds
    End Function

End Class
