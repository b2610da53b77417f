Imports System.Math
Imports System.Type
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.DataAccess

Partial Public Class ShzCalcLogic


#Region "005 消費税及び地方消費税の申告書（一般用）"
    '消費税及び地方消費税の申告書（一般用）
#Region "005_006委員会資料1.Calc"
    ''' <summary>[005_006委員会資料1.Calc]
    '''消費税及び地方消費税の申告書（一般用）の編集を行います。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="ds">計算の必要なデータを含むデータテーブルコレクション</param>
    ''' <returns>計算結果</returns>
    Public Function ShzV272ShinkokushoIppan(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet

        ' Only the target table is checked. Every table read below must exist and hold at
        ' least one row, or Rows(0) throws.
        If (ds.Tables.Contains("T_ShzV272ShinkokushoIppan") = False) Then Return ds

        ' Only the first row of each table is read or written, so any further rows in these tables
        ' are left untouched.
        Dim T_ShzV272ShinkokushoIppan_Dr As DataRow = ds.Tables("T_ShzV272ShinkokushoIppan").Rows(0)
        ' Fhyo1Ippan feeds the detailed layout (FuhyoYoshikiKbn "1"), with its D column for the
        ' main lines and its A, B and C columns for the per-rate breakdown.
        Dim T_ShzV272Fhyo1Ippan_Dr As DataRow = ds.Tables("T_ShzV272Fhyo1Ippan").Rows(0)
        Dim T_ShzV272Fhyo2Ippan_Dr As DataRow = ds.Tables("T_ShzV272Fhyo2Ippan").Rows(0)
        Dim T_ShzV272Fhyo2_2Ippan_Dr As DataRow = ds.Tables("T_ShzV272Fhyo2_2Ippan").Rows(0)
        Dim T_ShzV272TokuKazeiShiire_Dr As DataRow = ds.Tables("T_ShzV272TokuKazeiShiire").Rows(0)
        Dim T_ShzBase_Dr As DataRow = ds.Tables("T_ShzBase").Rows(0)
        Dim M_CmmKomonsakiInfo_Dr As DataRow = ds.Tables("M_CmmKomonsakiInfo").Rows(0)

        '「申告書（一般用）」 
        With T_ShzV272ShinkokushoIppan_Dr

            ' 修正申告書でない場合は修正申告書に１ｾｯﾄ「1'」収める

            ' 修正申告書でない場合

            If NStr(.Item("ShinkokushoKbn"), False) <> "1" AndAlso _
               NStr(.Item("ShinkokushoKbn"), False) <> "2" AndAlso _
               NStr(.Item("ShinkokushoKbn"), False) <> "3" AndAlso _
               NStr(.Item("ShinkokushoKbn"), False) <> "4" Then
                ' Any ShinkokushoKbn outside 1 to 4, including empty, becomes "1". From here
                ' on the two flags below depend only on the values 1 to 4.
                .Item("ShinkokushoKbn") = "1"               ' 修正申告書に１ｾｯﾄ「1'」を収める
            End If

            ' 課税期間修正申告書（自）、自、至、(至)、中間(至)のｾｯﾄ有無を取得
            Dim blnSptb1Set As Boolean = False             ' 課税期間修正申告書（自）
            ' With ShinkokushoKbn limited to 1 to 4, the two flags work out as follows: "1" sets
            ' neither, "2" sets only blnSptb1Set, "3" sets only blnSptb3Set, and "4" sets both.
            If NStr(.Item("ShinkokushoKbn"), False) = "2" OrElse _
               NStr(.Item("ShinkokushoKbn"), False) = "4" Then
                blnSptb1Set = True
            End If

            Dim blnSptb3Set As Boolean = False             ' 中間(至)
            If NStr(.Item("ShinkokushoKbn"), False) = "3" OrElse _
               NStr(.Item("ShinkokushoKbn"), False) = "4" Then
                blnSptb3Set = True
            End If

            ' Without blnSptb1Set, the interim period dates are cleared even if they were
            ' stored.
            If blnSptb1Set = False Then
                ' 課税期間修正申告書（自）にセットがない場合
                .Item("FromChukanShinkokuKikan") = DBNull.Value       ' 自をセットしない
                .Item("ToChukanShinkokuKikan") = DBNull.Value         ' 至をセットしない
            End If

            ' 課税期間（自）がない場合、法人フローより会社会計期間（自）をセットする2015/5/22
            If .Item("FromKazeiKikan") Is DBNull.Value Then
                ' An empty taxable period falls back to the client's fiscal year from the user
                ' context.
                .Item("FromKazeiKikan") = userContext.Komonsaki.FromJigyoNendo
            End If

            ' 課税期間（至）がない場合、法人フローより会社会計期間（至）をセットする2015/5/22
            If .Item("ToKazeiKikan") Is DBNull.Value Then
                .Item("ToKazeiKikan") = userContext.Komonsaki.ToJigyoNendo
            End If

            If NBool(T_ShzBase_Dr.Item("TokuKazeiShiireKbn")) Then
                If Not NBool(.Item("IppanKingaku1Kbn")) Then
                    .Item("IppanKingaku1") = NDec(T_ShzV272TokuKazeiShiire_Dr.Item("Kingaku1"), False)         ' 課税資産の譲渡等の対価の額（ハ）
                End If
                If Not NBool(.Item("IppanKingaku5Kbn")) Then
                    .Item("IppanKingaku5") = NDec(T_ShzV272TokuKazeiShiire_Dr.Item("Kingaku4"), False)
                End If
            Else


                '  様式変更区分(詳細/取込)が「1」(詳細)の場合
                If NStr(T_ShzBase_Dr.Item("FuhyoYoshikiKbn"), False) = "1" Then
                    If Not NBool(.Item("IppanKingaku1Kbn")) Then

                        .Item("IppanKingaku1") = NDec(T_ShzV272Fhyo1Ippan_Dr.Item("Fhyo1Kingaku1D"), False)       ' 課税標準額  
                    End If
                    If Not NBool(.Item("IppanKingaku5Kbn")) Then
                        .Item("IppanKingaku5") = NDec(T_ShzV272Fhyo1Ippan_Dr.Item("Fhyo1Kingaku5D"), False)
                    End If

                Else

                    ' When HojinKojinKbn is false or the taxable-sales table is absent,
                    ' IppanKingaku1 keeps its stored value.
                    If NBool(M_CmmKomonsakiInfo_Dr.Item("HojinKojinKbn")) Then
                        ' Unlike the tables read at the top, this table is checked first, so it
                        ' may be absent without failing.
                        If ds.Tables.Contains("T_ShzV272KazeiUriage") Then
                            If Not NBool(.Item("IppanKingaku1Kbn")) Then
                                Dim T_ShzV272KazeiUriage_Dr As DataRow = ds.Tables("T_ShzV272KazeiUriage").Rows(0)
                                .Item("IppanKingaku1") = NDec(T_ShzV272KazeiUriage_Dr.Item("KazeiUriageKingaku17"), False)       ' 課税標準額①
                            End If
                        End If
                    End If

                End If
            End If


            If NStr(T_ShzBase_Dr.Item("FuhyoYoshikiKbn"), False) = "1" Then
                If Not NBool(.Item("IppanKingaku2Kbn")) Then
                    .Item("IppanKingaku2") = NDec(T_ShzV272Fhyo1Ippan_Dr.Item("Fhyo1Kingaku2D"), False)
                End If
                If Not NBool(.Item("IppanKingaku3Kbn")) Then
                    .Item("IppanKingaku3") = NDec(T_ShzV272Fhyo1Ippan_Dr.Item("Fhyo1Kingaku3D"), False)
                End If
                If Not NBool(.Item("IppanKingaku4Kbn")) Then
                    .Item("IppanKingaku4") = NDec(T_ShzV272Fhyo1Ippan_Dr.Item("Fhyo1Kingaku4D"), False)
                End If
                If Not NBool(.Item("IppanKingaku6Kbn")) Then
                    .Item("IppanKingaku6") = NDec(T_ShzV272Fhyo1Ippan_Dr.Item("Fhyo1Kingaku6D"), False)
                End If
                If Not NBool(.Item("IppanKingaku15Kbn")) Then
                    .Item("IppanKingaku15") = NDec(T_ShzV272Fhyo2_2Ippan_Dr.Item("Fhyo2_2Kingaku4D"), False)       ' 　　⑰については、国税に属する消費税額の納付税額修正分（マイナスの金額は記載しない）
                End If
                If Not NBool(.Item("IppanKingaku16Kbn")) Then
                    .Item("IppanKingaku16") = NDec(T_ShzV272Fhyo2_2Ippan_Dr.Item("Fhyo2_2Kingaku7D"), False)       ' 　　⑰については、国税に属する消費税額の納税額合計（マイナスの金額は記載しない）
                End If
                If Not NBool(.Item("IppanKingaku18kbn")) Then
                    .Item("IppanKingaku18") = CType(0, Decimal)
                End If
                If Not NBool(.Item("IppanKingaku17Kbn")) Then

                    If NDec(T_ShzV272Fhyo1Ippan_Dr.Item("Fhyo1Kingaku13D"), False) < 0 Then  ''課税標準額　ﾏｲﾅｽ表示
                        .Item("IppanKingaku17") = NDec(T_ShzV272Fhyo1Ippan_Dr.Item("Fhyo1Kingaku13D"), False) * -1
                        If NBool(.Item("IppanKingaku18kbn")) Then
                            .Item("IppanKingaku17") = CType(0, Decimal)
                        End If

                    ElseIf NDec(T_ShzV272Fhyo1Ippan_Dr.Item("Fhyo1Kingaku13D"), False) >= 0 Then ''課税標準額　ﾌﾟﾗｽ表示
                        .Item("IppanKingaku17") = CType(0, Decimal)

                        If Not NBool(.Item("IppanKingaku18kbn")) Then
                            .Item("IppanKingaku18") = Math.RoundDown(NDec(T_ShzV272Fhyo1Ippan_Dr.Item("Fhyo1Kingaku13D"), False), -2)
                        End If
                    End If
                End If

                If Not NBool(.Item("IppanKingaku18Kbn")) Then
                    .Item("IppanKingaku20") = CType(0, Decimal)
                End If
                If Not NBool(.Item("IppanKingaku17Kbn")) Then
                    If NDec(T_ShzV272Fhyo1Ippan_Dr.Item("Fhyo1Kingaku16D"), False) < 0 Then
                        .Item("IppanKingaku19") = NDec(T_ShzV272Fhyo1Ippan_Dr.Item("Fhyo1Kingaku16D"), False) * -1
                        If NBool(.Item("IppanKingaku18Kbn")) Then
                            .Item("IppanKingaku19") = CType(0, Decimal)
                            ' 内消費税×(17/63)
                            .Item("IppanKingaku20") = Math.RoundDown(NDec(.Item("IppanKingaku18"), False) * 17 / 63, -2)
                        End If
                    Else
                        .Item("IppanKingaku19") = CType(0, Decimal)
                        If Not NBool(.Item("IppanKingaku18Kbn")) Then
                            .Item("IppanKingaku20") = Math.RoundDown(NDec(T_ShzV272Fhyo1Ippan_Dr.Item("Fhyo1Kingaku16D"), False), -2)
                        Else
                            ' 内消費税×(17/63)
                            .Item("IppanKingaku20") = Math.RoundDown((NDec(.Item("IppanKingaku18"), False)) * 17 / 63, -2)
                        End If
                    End If
                Else
                    .Item("IppanKingaku19") = Math.RoundDown((NDec(.Item("IppanKingaku17"), False)) * 17 / 63, 0)
                    If NBool(.Item("IppanKingaku18Kbn")) Then
                        .Item("IppanKingaku20") = Math.RoundDown((NDec(.Item("IppanKingaku18"), False)) * 17 / 63, -2)
                    End If
                End If

                ' The 3P, 4P and 6_3P base columns take Fhyo1 columns 1A, 1B and 1C.
                If Not NBool(.Item("KazeiHyojun3PKingakuKbn")) Then
                    ' These amounts are stored in thousands of yen. For example, 12,345,678 /
                    ' 1000 truncates to 12,345.
                    .Item("KazeiHyojun3PKingaku") = Math.RoundDown(NDec(T_ShzV272Fhyo1Ippan_Dr.Item("Fhyo1Kingaku1A"), False) / 1000, 0)
                End If

                If Not NBool(.Item("KazeiHyojun4PKingakuKbn")) Then
                    .Item("KazeiHyojun4PKingaku") = Math.RoundDown(NDec(T_ShzV272Fhyo1Ippan_Dr.Item("Fhyo1Kingaku1B"), False) / 1000, 0)
                End If

                If Not NBool(.Item("KazeiHyojun6_3PKingakuKbn")) Then
                    .Item("KazeiHyojun6_3PKingaku") = Math.RoundDown(NDec(T_ShzV272Fhyo1Ippan_Dr.Item("Fhyo1Kingaku1C"), False) / 1000, 0)
                End If


                ' The per-rate tax amounts are copied from columns 2A, 2B and 2C as they are,
                ' without the division by 1,000 used for the base columns.
                If Not NBool(.Item("Shohizei3PKingakuKbn")) Then
                    .Item("Shohizei3PKingaku") = NDec(T_ShzV272Fhyo1Ippan_Dr.Item("Fhyo1Kingaku2A"), False)
                End If

                If Not NBool(.Item("Shohizei4PKingakuKbn")) Then
                    .Item("Shohizei4PKingaku") = NDec(T_ShzV272Fhyo1Ippan_Dr.Item("Fhyo1Kingaku2B"), False)
                End If

                If Not NBool(.Item("Shohizei6_3PKingakuKbn")) Then
                    .Item("Shohizei6_3PKingaku") = NDec(T_ShzV272Fhyo1Ippan_Dr.Item("Fhyo1Kingaku2C"), False)
                End If

                If Not NBool(.Item("ChihoShohizei4PKingakuKbn")) Then
                    ' The local amount for each rate is column 12 minus column 11 of Fhyo1, and it
                    ' may come out negative. No 3P local column is filled.
                    .Item("ChihoShohizei4PKingaku") = NDec(T_ShzV272Fhyo1Ippan_Dr.Item("Fhyo1Kingaku12B"), False) - NDec(T_ShzV272Fhyo1Ippan_Dr.Item("Fhyo1Kingaku11B"), False)
                End If

                If Not NBool(.Item("ChihoShohizei6_3PKingakuKbn")) Then
                    .Item("ChihoShohizei6_3PKingaku") = NDec(T_ShzV272Fhyo1Ippan_Dr.Item("Fhyo1Kingaku12C"), False) - NDec(T_ShzV272Fhyo1Ippan_Dr.Item("Fhyo1Kingaku11C"), False)
                End If

                ' On a return with blnSptb1Set, a non-positive combined local amount zeroes
                ' both rates. Manually entered values are left as they are.
                Dim ChihoKeltaNiHasseiKeisanshiki3 As Decimal = NDec(.Item("ChihoShohizei4PKingaku"), False) + NDec(.Item("ChihoShohizei6_3PKingaku"), False)
                ' Example: 4P is 1,000 and 6_3P is -3,000, which sum to -2,000. For ShinkokushoKbn
                ' 2 or 4, both columns are set to 0 unless flagged.
                If (blnSptb1Set = True) AndAlso (ChihoKeltaNiHasseiKeisanshiki3 <= 0) Then
                    If Not NBool(.Item("ChihoShohizei4PKingakuKbn")) Then
                        .Item("ChihoShohizei4PKingaku") = CType(0, Decimal)
                    End If
                    If Not NBool(.Item("ChihoShohizei6_3PKingakuKbn")) Then
                        .Item("ChihoShohizei6_3PKingaku") = CType(0, Decimal)
                    End If
                End If

            End If

            .Item("IppanKingaku1") = Math.RoundDown(NDec(.Item("IppanKingaku1"), False), -3)
            If NStr(T_ShzBase_Dr.Item("FuhyoYoshikiKbn"), False) <> "1" Then
                If Not NBool(.Item("IppanKingaku2Kbn")) Then
                    .Item("IppanKingaku2") = Math.RoundDown((NDec(.Item("IppanKingaku1"), False) * 6.3D / 100), 0)
                End If

                If Not NBool(.Item("IppanKingaku3Kbn")) Then
                    .Item("IppanKingaku3") = NDec(T_ShzV272Fhyo2Ippan_Dr.Item("Fhyo2Kingaku23"), False) + NDec(T_ShzV272Fhyo2Ippan_Dr.Item("Fhyo2Kingaku24"), False)
                End If
                If Not NBool(.Item("IppanKingaku4Kbn")) Then
                    .Item("IppanKingaku4") = NDec(T_ShzV272Fhyo2Ippan_Dr.Item("Fhyo2Kingaku22"), False)
                End If

            End If
            .Item("IppanKingaku7") = NDec(.Item("IppanKingaku4"), False) + NDec(.Item("IppanKingaku5"), False) + NDec(.Item("IppanKingaku6"), False)   '　　 ⑥',⑦',⑧'については、特別控除税額の項目の有無にかかわらず、⑥',⑦',⑧'の合計額を転記する。
            If (NDec(.Item("IppanKingaku2"), False) + NDec(.Item("IppanKingaku3"), False) - NDec(.Item("IppanKingaku7"), False)) < 0 Then
                .Item("IppanKingaku8") = NDec(.Item("IppanKingaku7"), False) - NDec(.Item("IppanKingaku2"), False) - NDec(.Item("IppanKingaku3"), False)
                .Item("IppanKingaku9") = CType(0, Decimal)
            Else
                .Item("IppanKingaku8") = CType(0, Decimal)
                .Item("IppanKingaku9") = Math.RoundDown((NDec(.Item("IppanKingaku2"), False) + NDec(.Item("IppanKingaku3"), False) - NDec(.Item("IppanKingaku7"), False)), -2)
            End If

            If (blnSptb1Set = True) Then
                .Item("IppanKingaku8") = CType(0, Decimal)  ' 「課税期間修正申告書（自）」有りの場合
            End If

            .Item("IppanKingaku10") = Math.RoundDown(NDec(.Item("IppanKingaku10"), False), -2)
            If (blnSptb1Set = True) Then
                .Item("IppanKingaku10") = CType(0, Decimal)  ' 「課税期間修正申告書（自）」有りの場合
            End If

            ' '⑨欄-⑩ >= 0 の場合 ⑪欄に⑨欄-⑩を 表示し、⑫欄に ０ を表示する。
            ' '⑨欄-⑩ <  0 の場合 ⑪欄に ０ を表示し、⑫欄に(⑩欄-⑨欄）を表示する。

            '2013/03/07 千円未満の計算を変更
            If (NDec(.Item("IppanKingaku9"), False) - NDec(.Item("IppanKingaku10"), False) >= 0) Then
                .Item("IppanKingaku11") = Math.RoundDown(NDec(.Item("IppanKingaku9"), False) - NDec(.Item("IppanKingaku10"), False), -2)
                .Item("IppanKingaku12") = CType(0, Decimal)
            Else
                .Item("IppanKingaku11") = CType(0, Decimal)
                .Item("IppanKingaku12") = Math.RoundDown(NDec(.Item("IppanKingaku10"), False) - NDec(.Item("IppanKingaku9"), False), -2)
            End If
            If (blnSptb1Set = True) Then
                .Item("IppanKingaku12") = CType(0, Decimal)  ' 「課税期間修正申告書（自）」有りの場合
            End If

            .Item("IppanKingaku14") = Math.RoundDown(((NDec(.Item("IppanKingaku8"), False) * -1) + NDec(.Item("IppanKingaku11"), False) - NDec(.Item("IppanKingaku12"), False) - NDec(.Item("IppanKingaku13"), False)), -2)

            If (blnSptb3Set = False) Then
                .Item("IppanKingaku13") = CType(0, Decimal)  ' 「中間(至)」がない場合
                .Item("IppanKingaku14") = CType(0, Decimal)
            End If
            If (NStr(.Item("ShinkokushoKbn"), False) = "4") AndAlso (NDec(.Item("IppanKingaku14"), False) < 0) Then
                .Item("IppanKingaku14") = CType(0, Decimal)
            End If


            '  様式変更区分(詳細/取込)が「1」(詳細)以外の場合
            If NStr(T_ShzBase_Dr.Item("FuhyoYoshikiKbn"), False) <> "1" Then

                If Not NBool(.Item("IppanKingaku15Kbn")) Then
                    ' 　　⑰については、国税に属する消費税額の納付税額修正分（マイナスの金額は記載しない）
                    .Item("IppanKingaku15") = NDec(T_ShzV272Fhyo2Ippan_Dr.Item("Fhyo2Kingaku4"), False)
                End If

                If Not NBool(.Item("IppanKingaku16Kbn")) Then
                    '　　⑰については、国税に属する消費税額の納税額合計（マイナスの金額は記載しない）
                    .Item("IppanKingaku16") = NDec(T_ShzV272Fhyo2Ippan_Dr.Item("Fhyo2Kingaku7"), False)
                End If

                If (Not NBool(.Item("IppanKingaku17Kbn"))) AndAlso (Not NBool(.Item("IppanKingaku18Kbn"))) Then
                    .Item("IppanKingaku17") = NDec(.Item("IppanKingaku8"), False)
                    .Item("IppanKingaku18") = NDec(.Item("IppanKingaku9"), False)
                Else
                    If Not NBool(.Item("IppanKingaku17Kbn")) Then
                        .Item("IppanKingaku17") = CType(0, Decimal)
                    End If
                    If Not NBool(.Item("IppanKingaku18Kbn")) Then
                        .Item("IppanKingaku18") = CType(0, Decimal)
                    End If

                End If
                .Item("IppanKingaku19") = Math.RoundDown((NDec(.Item("IppanKingaku17"), False)) * 17 / 63, 0)
                .Item("IppanKingaku20") = Math.RoundDown((NDec(.Item("IppanKingaku18"), False)) * 17 / 63, -2)
            End If

            If (blnSptb1Set = True) Then
                '同一セット期間内に、トリガ「課税期間修正申告書（自）」がある場合
                .Item("IppanKingaku17") = CType(0, Decimal)
                .Item("IppanKingaku19") = CType(0, Decimal)
            End If

            .Item("IppanKingaku18") = Math.RoundDown(NDec(.Item("IppanKingaku18"), False), -2)
            .Item("IppanKingaku21") = Math.RoundDown(NDec(.Item("IppanKingaku21"), False), -2)
            If (blnSptb1Set = True) Then
                ' 「課税期間修正申告書」（自）にセットがある場合
                .Item("IppanKingaku21") = CType(0, Decimal)
            End If
            '2013/03/07 千円未満の計算を変更
            If NDec(.Item("IppanKingaku20"), False) - NDec(.Item("IppanKingaku21"), False) >= 0 Then
                .Item("IppanKingaku22") = Math.RoundDown(NDec(.Item("IppanKingaku20"), False) - NDec(.Item("IppanKingaku21"), False), -2)
                .Item("IppanKingaku23") = CType(0, Decimal)
            Else
                .Item("IppanKingaku22") = CType(0, Decimal)
                .Item("IppanKingaku23") = Math.RoundDown(NDec(.Item("IppanKingaku21"), False) - NDec(.Item("IppanKingaku20"), False), -2)
            End If
            If (blnSptb1Set = True) Then ' 「課税期間修正申告書（自）」有りの場合
                .Item("IppanKingaku23") = CType(0, Decimal)
            End If

            .Item("IppanKingaku25") = Math.RoundDown(((NDec(.Item("IppanKingaku19"), False) * -1) + NDec(.Item("IppanKingaku22"), False) - NDec(.Item("IppanKingaku23"), False) - NDec(.Item("IppanKingaku24"), False)), -2)
            If (blnSptb3Set = False) Then
                .Item("IppanKingaku24") = CType(0, Decimal)      ' 「中間(至)」がない場合
                .Item("IppanKingaku25") = CType(0, Decimal)
            End If
            If NStr(.Item("ShinkokushoKbn"), False) = "4" AndAlso NDec(.Item("IppanKingaku25"), False) < 0 Then
                .Item("IppanKingaku25") = CType(0, Decimal)
            End If

            If (blnSptb3Set = False) Then
                .Item("IppanKingaku26") = NDec(.Item("IppanKingaku11"), False) + NDec(.Item("IppanKingaku22"), False) - (NDec(.Item("IppanKingaku8"), False) + NDec(.Item("IppanKingaku12"), False) + NDec(.Item("IppanKingaku19"), False) + NDec(.Item("IppanKingaku23"), False))
            ElseIf (blnSptb3Set = True) Then
                .Item("IppanKingaku26") = NDec(.Item("IppanKingaku14"), False) + NDec(.Item("IppanKingaku25"), False)
            End If
            ' With blnSptb1Set, a negative total is reported as zero.
            If (blnSptb1Set = True) AndAlso NDec(.Item("IppanKingaku26"), False) < 0 Then
                .Item("IppanKingaku26") = CType(0, Decimal)
            End If

            '  様式変更区分(詳細/取込)が「1」(詳細)以外の場合
            If NStr(T_ShzBase_Dr.Item("FuhyoYoshikiKbn"), False) <> "1" Then

                ' In non-detailed mode all taxable sales go to the 6.3% column, and the 3% and
                ' 4% columns are zeroed unless manual.
                If Not NBool(.Item("KazeiHyojun3PKingakuKbn")) Then
                    .Item("KazeiHyojun3PKingaku") = CType(0, Decimal)
                End If

                If Not NBool(.Item("KazeiHyojun4PKingakuKbn")) Then
                    .Item("KazeiHyojun4PKingaku") = CType(0, Decimal)
                End If

                If Not NBool(.Item("KazeiHyojun6_3PKingakuKbn")) Then
                    .Item("KazeiHyojun6_3PKingaku") = Math.RoundDown(NDec(.Item("IppanKingaku1"), False) / 1000, 0)
                End If

                If Not NBool(.Item("Shohizei3PKingakuKbn")) Then
                    .Item("Shohizei3PKingaku") = CType(0, Decimal)
                End If

                If Not NBool(.Item("Shohizei4PKingakuKbn")) Then
                    .Item("Shohizei4PKingaku") = CType(0, Decimal)
                End If
                If Not NBool(.Item("Shohizei6_3PKingakuKbn")) Then
                    .Item("Shohizei6_3PKingaku") = NDec(.Item("IppanKingaku2"), False)
                End If
                If Not NBool(.Item("ChihoShohizei4PKingakuKbn")) Then
                    .Item("ChihoShohizei4PKingaku") = CType(0, Decimal)
                End If

                If Not NBool(.Item("ChihoShohizei6_3PKingakuKbn")) Then
                    ' The local 6.3% amount is 18 minus 17. Because 17 and 18 are exclusive,
                    ' this is either +18 or -17.
                    .Item("ChihoShohizei6_3PKingaku") = NDec(.Item("IppanKingaku18"), False) - NDec(.Item("IppanKingaku17"), False)
                End If
                If (blnSptb1Set = True) AndAlso (NDec(.Item("ChihoShohizei6_3PKingaku"), False) <= 0) AndAlso (Not NBool(.Item("ChihoShohizei6_3PKingakuKbn"))) Then
                    .Item("ChihoShohizei6_3PKingaku") = CType(0, Decimal)
                End If

            End If

        End With

        ' Every amount in the table is held to 14 nines either side of zero after all
        ' derivations.
        ds = DatasetLimitCheck(ds, "T_ShzV272ShinkokushoIppan", 99999999999999D, -99999999999999D)

        ' The dataset returned is the one given back by DatasetLimitCheck, not necessarily the
        ' instance that was passed in.
        Return ds
    End Function

#End Region

#End Region

End Class
