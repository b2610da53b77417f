' Fills the single row of T_ShzVR030Fhyo1_3Ippan from other tables in the same DataSet. It works
' from top to bottom, so each later amount reads the amounts set just before it. Sales come from a
' per-rate sales table or from the T_Shz10PerT05x tables, and other figures come from a Fuhyo2_3
' row whose table depends on whether ShinkokushoYoshikiKbn is "6". A field with a matching ...Kbn
' flag is computed only while that flag is false; when it is true the stored value is kept,
' sometimes after truncation. The result goes through DatasetLimitCheck before it is returned.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzCalcLogic



#Region "申告書２－３－１"


    ''' <summary>
    ''' 消費税及び地方消費税の申告書（一般用）を
    ''' 構成する別表第二の二⑶
    ''' </summary>
    Public Function ShzVR030Fuhyo13(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        '必要なテーブルが存在しなければ何もしない
        If Not ds.Tables.Contains("T_ShzVR030Fhyo1_3Ippan") Then
            ' Without the target table the DataSet is returned untouched.
            Return ds
        End If
        ' Only row 0 of each table is used. M_CmmKomonsakiInfo, T_ShzBase, the chosen Fuhyo2_3
        ' table and both T_Shz10PerT05x tables are read without a Contains check, so each must
        ' hold at least one row.
        Dim Fuhyo1_3 As DataRow = ds.Tables("T_ShzVR030Fhyo1_3Ippan").Rows(0)
        'データセットから値を取得する
        Dim xM_CmmKomonsakiInfo As DataRow = ds.Tables("M_CmmKomonsakiInfo").Rows(0)
        Dim xT_ShzBase As DataRow = ds.Tables("T_ShzBase").Rows(0)
        ' Fuhyo2_3 is chosen once here, and each later check on "6" picks the column numbers of
        ' that table; for example, item 2B reads Kingaku13B from the VR051 table but Kingaku11B
        ' from the VR030 one.
        Dim Fuhyo2_3 As DataRow
        '申告書様式判定
        If xT_ShzBase("ShinkokushoYoshikiKbn").Equals("6") = True Then
            Fuhyo2_3 = ds.Tables("T_ShzVR051Fhyo2_3Ippan").Rows(0)
        Else
            Fuhyo2_3 = ds.Tables("T_ShzVR030Fhyo2_3Ippan").Rows(0)
        End If

        ' (一の金額)

        With xM_CmmKomonsakiInfo
            ' Per-rate sales are pulled only when HojinKojinKbn reads true and
            ' T_Shz10PerKazeiUriage is present; otherwise the stored 1_1A and 1_1B stay unless a
            ' special-rule flag replaces them below.
            If NBool(.Item("HojinKojinKbn")) Then
                If ds.Tables.Contains("T_Shz10PerKazeiUriage") Then
                    Dim T_Shz10PerKazeiUriageRow As DataRow = Nothing
                    ' This is a string comparison: "5" takes the T_Shz10PerKazeiUriage branch,
                    ' while "6" reads T_ShzVR060KazeiUriage with column numbers one lower.
                    If NStr(xT_ShzBase.Item("ShinkokushoYoshikiKbn")) < "6" Then
                        '中間納税額軽減税率対応
                        '課税資産の譲渡等の対価の額の集計BL
                        T_Shz10PerKazeiUriageRow = ds.Tables("T_Shz10PerKazeiUriage").Rows(0)
                        With T_Shz10PerKazeiUriageRow
                            ' A true ...Kbn flag keeps the stored 1_1A, and the same guard is used
                            ' for every Kbn flag below.
                            If NBool(Fuhyo1_3("Fhyo1_3Kingaku1_1AKbn")) = False Then   '1―1A
                                Fuhyo1_3("Fhyo1_3Kingaku1_1A") = NDec(.Item("KazeiUriageKingaku12"))
                            End If
                            If NBool(Fuhyo1_3("Fhyo1_3Kingaku1_1BKbn")) = False Then   '1―1B
                                Fuhyo1_3("Fhyo1_3Kingaku1_1B") = NDec(.Item("KazeiUriageKingaku13"))
                            End If
                        End With
                    Else
                        T_Shz10PerKazeiUriageRow = ds.Tables("T_ShzVR060KazeiUriage").Rows(0)
                        With T_Shz10PerKazeiUriageRow
                            If NBool(Fuhyo1_3("Fhyo1_3Kingaku1_1AKbn")) = False Then   '1―1A
                                Fuhyo1_3("Fhyo1_3Kingaku1_1A") = NDec(.Item("KazeiUriageKingaku11"))
                            End If
                            If NBool(Fuhyo1_3("Fhyo1_3Kingaku1_1BKbn")) = False Then   '1―1B
                                Fuhyo1_3("Fhyo1_3Kingaku1_1B") = NDec(.Item("KazeiUriageKingaku12"))
                            End If
                        End With
                    End If
                End If
            End If
        End With

        'T_ファイル　T_Shz10PerT05x：別表第五課税売上高の計算、別表第五課税売上高の計算（小規模事業者の場合）
        Dim ShzPerT05x01x As DataRow = ds.Tables("T_Shz10PerT05x01x").Rows(0)
        Dim ShzPerT05x02x As DataRow = ds.Tables("T_Shz10PerT05x02x").Rows(0)
        'd.勘定科目区分別内容入力マスター情報　設定されている区分が｢2:基準期間による納税額｣の勘定科目に対する消費税額の補正額集計BL
        'd.課税売上額の計算（経過措置の適用がある課税期間の場合の特例）　課税売上高以外の課税売上額集計BL
        If NBool(Fuhyo1_3("Fhyo1_3Kingaku1_1AKbn")) = False Then
            '参照．法附則第58条の規定により課税資産の譲渡等の対価の額を割り戻している場合
            If NBool(xT_ShzBase.Item("KeigenTokurei5_1Kbn")) = True Then
                '1_1A
                Fuhyo1_3("Fhyo1_3Kingaku1_1A") = NDec(ShzPerT05x01x.Item("Kingaku10"))
            End If
            ' This runs after the 5_1 check, so when both special-rule flags are true the T05x02x
            ' amounts win.
            If NBool(xT_ShzBase.Item("KeigenTokurei5_2Kbn")) = True Then
                Fuhyo1_3("Fhyo1_3Kingaku1_1A") = NDec(ShzPerT05x02x.Item("Kingaku12"))
            End If

        End If
        If NBool(Fuhyo1_3("Fhyo1_3Kingaku1_1BKbn")) = False Then
            '参照．法附則第58条の規定により課税資産の譲渡等の対価の額を割り戻している場合
            If NBool(xT_ShzBase.Item("KeigenTokurei5_1Kbn")) = True Then
                Fuhyo1_3("Fhyo1_3Kingaku1_1B") = NDec(ShzPerT05x01x.Item("Kingaku11"))
            End If
            If NBool(xT_ShzBase.Item("KeigenTokurei5_2Kbn")) = True Then
                Fuhyo1_3("Fhyo1_3Kingaku1_1B") = NDec(ShzPerT05x02x.Item("Kingaku13"))
            End If
        End If
        ' This total is recomputed even when 1_1A or 1_1B was kept from input.
        Fuhyo1_3("Fhyo1_3Kingaku1_1C") = NDec(Fuhyo1_3("Fhyo1_3Kingaku1_1A")) + NDec(Fuhyo1_3("Fhyo1_3Kingaku1_1B"))

        ' (二の金額)
        If NBool(Fuhyo1_3("Fhyo1_3Kingaku1_2BKbn")) = False Then
            If xT_ShzBase("ShinkokushoYoshikiKbn").Equals("6") Then
                Fuhyo1_3("Fhyo1_3Kingaku1_2B") = NDec(Fuhyo2_3("Fhyo2_3Kingaku13B"))
            Else
                Fuhyo1_3("Fhyo1_3Kingaku1_2B") = NDec(Fuhyo2_3("Fhyo2_3Kingaku11B"))
            End If

        End If
        ' Item 1_2 has no A column, so its total is just the B amount.
        Fuhyo1_3("Fhyo1_3Kingaku1_2C") = NDec(Fuhyo1_3("Fhyo1_3Kingaku1_2B"))

        ' 端数処理
        ' 23.6.22 消費税の端数処理特例（課税資産の譲渡等の対価の額を千円単位で集計）
        ' （一の金額）
        If NBool(Fuhyo1_3("Fhyo1_3Kingaku1AKbn")) = False Then
            ' The amount is truncated to thousands, so a 1_1A of 1,234,567 becomes 1,234,000. A
            ' flagged 1A is truncated too, so a manual entry is also rounded.
            Fuhyo1_3("Fhyo1_3Kingaku1A") = RoundDown(NDec(Fuhyo1_3("Fhyo1_3Kingaku1_1A")), -3)
        Else
            Fuhyo1_3("Fhyo1_3Kingaku1A") = RoundDown(NDec(Fuhyo1_3("Fhyo1_3Kingaku1A")), -3)
        End If

        ' 1‐Bは、1_1Bと2Bの加算結果を使用する
        If NBool(Fuhyo1_3("Fhyo1_3Kingaku1BKbn")) = False Then
            ' B adds 1_2B before truncating: 800,500 + 300,700 = 1,101,200, which is stored as
            ' 1,101,000.
            Fuhyo1_3("Fhyo1_3Kingaku1B") = RoundDown(NDec(Fuhyo1_3("Fhyo1_3Kingaku1_1B")) + NDec(Fuhyo1_3("Fhyo1_3Kingaku1_2B")), -3)
        Else
            Fuhyo1_3("Fhyo1_3Kingaku1B") = RoundDown(NDec(Fuhyo1_3("Fhyo1_3Kingaku1B")), -3)
        End If

        ' 1_Cは、1Aと1Bの加算結果を使用する
        Fuhyo1_3("Fhyo1_3Kingaku1C") = NDec(Fuhyo1_3("Fhyo1_3Kingaku1A")) + NDec(Fuhyo1_3("Fhyo1_3Kingaku1B"))

        ' （三の金額）
        If NBool(Fuhyo1_3("Fhyo1_3Kingaku2AKbn")) = False Then
            ' This is 6.24 percent of the truncated 1A with the fraction dropped: 1,234,000 gives
            ' 77,001.6, which is stored as 77,001.
            Fuhyo1_3("Fhyo1_3Kingaku2A") = RoundDown(NDec(Fuhyo1_3("Fhyo1_3Kingaku1A")) * 6.24D / 100, 0)
        End If

        If NBool(Fuhyo1_3("Fhyo1_3Kingaku2BKbn")) = False Then
            ' The same at 7.8 percent: 1,101,000 gives 85,878.
            Fuhyo1_3("Fhyo1_3Kingaku2B") = RoundDown(NDec(Fuhyo1_3("Fhyo1_3Kingaku1B")) * 7.8D / 100, 0)
        End If

        ' 2_Cは、2Aと2Bの加算結果を使用する
        Fuhyo1_3("Fhyo1_3Kingaku2C") = NDec(Fuhyo1_3("Fhyo1_3Kingaku2A")) + NDec(Fuhyo1_3("Fhyo1_3Kingaku2B"))

        ' （四の金額）

        '納付税額、還付額の集計

        If NBool(Fuhyo1_3("Fhyo1_3Kingaku3AKbn")) = False Then
            '軽減税率対応
            If xT_ShzBase("ShinkokushoYoshikiKbn").Equals("6") Then
                ' Style 6 sums columns 27 and 28 of the Fuhyo2_3 row, and other styles sum 25 and
                ' 26.
                Fuhyo1_3("Fhyo1_3Kingaku3A") = NDec(Fuhyo2_3("Fhyo2_3Kingaku27A")) + NDec(Fuhyo2_3("Fhyo2_3Kingaku28A"))
            Else
                Fuhyo1_3("Fhyo1_3Kingaku3A") = NDec(Fuhyo2_3("Fhyo2_3Kingaku25A")) + NDec(Fuhyo2_3("Fhyo2_3Kingaku26A"))
            End If
        End If
        If NBool(Fuhyo1_3("Fhyo1_3Kingaku3BKbn")) = False Then
            '軽減税率対応
            If xT_ShzBase("ShinkokushoYoshikiKbn").Equals("6") Then
                Fuhyo1_3("Fhyo1_3Kingaku3B") = NDec(Fuhyo2_3("Fhyo2_3Kingaku27B")) + NDec(Fuhyo2_3("Fhyo2_3Kingaku28B"))
            Else
                Fuhyo1_3("Fhyo1_3Kingaku3B") = NDec(Fuhyo2_3("Fhyo2_3Kingaku25B")) + NDec(Fuhyo2_3("Fhyo2_3Kingaku26B"))
            End If
        End If
        ' 3_Cは、3Aと3Bの加算結果を使用する
        Fuhyo1_3("Fhyo1_3Kingaku3C") = NDec(Fuhyo1_3("Fhyo1_3Kingaku3A")) + NDec(Fuhyo1_3("Fhyo1_3Kingaku3B"))

        ' （五の金額）
        If NBool(Fuhyo1_3("Fhyo1_3Kingaku4AKbn")) = False Then
            If xT_ShzBase("ShinkokushoYoshikiKbn").Equals("6") Then
                ' Column 26 feeds item 4 for style 6 but feeds item 3 for other styles, so the
                ' column map must change together with the table choice.
                Fuhyo1_3("Fhyo1_3Kingaku4A") = NDec(Fuhyo2_3("Fhyo2_3Kingaku26A"))
            Else
                Fuhyo1_3("Fhyo1_3Kingaku4A") = NDec(Fuhyo2_3("Fhyo2_3Kingaku24A"))
            End If
        End If

        If NBool(Fuhyo1_3("Fhyo1_3Kingaku4BKbn")) = False Then
            If xT_ShzBase("ShinkokushoYoshikiKbn").Equals("6") Then
                Fuhyo1_3("Fhyo1_3Kingaku4B") = NDec(Fuhyo2_3("Fhyo2_3Kingaku26B"))
            Else
                Fuhyo1_3("Fhyo1_3Kingaku4B") = NDec(Fuhyo2_3("Fhyo2_3Kingaku24B"))
            End If
        End If

        ' 4_Cは、4Aと4Bの加算結果を使用する
        Fuhyo1_3("Fhyo1_3Kingaku4C") = NDec(Fuhyo1_3("Fhyo1_3Kingaku4A")) + NDec(Fuhyo1_3("Fhyo1_3Kingaku4B"))


        ' （六の金額）
        '参照．法附則第51条第2項若しくは第3項又は第56条第2項又は第3項の規定の適用がある場
        '合には、参照．別表第二の二（七の金額）は、その第6号の額に達するまでの
        '一部の金額をその控除不足還付税額とすることに留意する。
        Fuhyo1_3("Fhyo1_3Kingaku5_1C") = NDec(Fuhyo1_3("Fhyo1_3Kingaku5_1A")) + NDec(Fuhyo1_3("Fhyo1_3Kingaku5_1B"))
        ' Items 5_1, 5_2, 6A and 6B are never set here; only their totals come from what the row
        ' already holds.
        Fuhyo1_3("Fhyo1_3Kingaku5_2C") = NDec(Fuhyo1_3("Fhyo1_3Kingaku5_2B"))
        If NBool(Fuhyo1_3("Fhyo1_3Kingaku5AKbn")) = False Then
            Fuhyo1_3("Fhyo1_3Kingaku5A") = NDec(Fuhyo1_3("Fhyo1_3Kingaku5_1A"))
        End If
        If NBool(Fuhyo1_3("Fhyo1_3Kingaku5BKbn")) = False Then
            Fuhyo1_3("Fhyo1_3Kingaku5B") = NDec(Fuhyo1_3("Fhyo1_3Kingaku5_1B")) + NDec(Fuhyo1_3("Fhyo1_3Kingaku5_2B"))
        End If
        ' 5_Cは、5Aと5Bの加算結果を使用する
        Fuhyo1_3("Fhyo1_3Kingaku5C") = NDec(Fuhyo1_3("Fhyo1_3Kingaku5A")) + NDec(Fuhyo1_3("Fhyo1_3Kingaku5B"))
        ' 6_Cは、6Aと6Bの加算結果を使用する
        Fuhyo1_3("Fhyo1_3Kingaku6C") = NDec(Fuhyo1_3("Fhyo1_3Kingaku6A")) + NDec(Fuhyo1_3("Fhyo1_3Kingaku6B"))

        ' Item 7 adds items 4, 5 and 6 for each column, and 8C and 9C then compare 7C with 2C plus
        ' 3C.
        Fuhyo1_3("Fhyo1_3Kingaku7A") = NDec(Fuhyo1_3("Fhyo1_3Kingaku4A")) + NDec(Fuhyo1_3("Fhyo1_3Kingaku5A")) + NDec(Fuhyo1_3("Fhyo1_3Kingaku6A"))
        Fuhyo1_3("Fhyo1_3Kingaku7B") = NDec(Fuhyo1_3("Fhyo1_3Kingaku4B")) + NDec(Fuhyo1_3("Fhyo1_3Kingaku5B")) + NDec(Fuhyo1_3("Fhyo1_3Kingaku6B"))
        Fuhyo1_3("Fhyo1_3Kingaku7C") = NDec(Fuhyo1_3("Fhyo1_3Kingaku7A")) + NDec(Fuhyo1_3("Fhyo1_3Kingaku7B"))

        ' 8C is the excess of 7C over 2C plus 3C, floored at zero. 9C below is the opposite
        ' excess, truncated to hundreds, so at most one of the two is nonzero.
        Fuhyo1_3("Fhyo1_3Kingaku8C") = NDec(Fuhyo1_3("Fhyo1_3Kingaku7C")) - NDec(Fuhyo1_3("Fhyo1_3Kingaku2C")) - NDec(Fuhyo1_3("Fhyo1_3Kingaku3C"))
        If NDec(Fuhyo1_3("Fhyo1_3Kingaku8C")) < 0 Then
            Fuhyo1_3("Fhyo1_3Kingaku8C") = 0
        End If
        ' For example, 2C of 162,879 plus 3C of 10,000 minus 7C of 50,000 is 122,879, which is
        ' stored as 122,800.
        Fuhyo1_3("Fhyo1_3Kingaku9C") = RoundDown(NDec(Fuhyo1_3("Fhyo1_3Kingaku2C")) + NDec(Fuhyo1_3("Fhyo1_3Kingaku3C")) - NDec(Fuhyo1_3("Fhyo1_3Kingaku7C")), -2)
        If NDec(Fuhyo1_3("Fhyo1_3Kingaku9C")) < 0 Then
            Fuhyo1_3("Fhyo1_3Kingaku9C") = 0
        End If
        ' When both flags are false, 10C and 11C copy 8C and 9C. When only 11C is flagged, 10C is
        ' zeroed and the entered 11C is truncated. When only 10C is flagged, the entered 10C is
        ' kept and 11C is zeroed. When both are flagged, 10C is kept and 11C is truncated.
        If NBool(Fuhyo1_3("Fhyo1_3Kingaku10CKbn")) = False Then
            If NBool(Fuhyo1_3("Fhyo1_3Kingaku11CKbn")) = False Then
                Fuhyo1_3("Fhyo1_3Kingaku10C") = NDec(Fuhyo1_3("Fhyo1_3Kingaku8C"))
                ' 9C is already in whole hundreds, so this truncation leaves it unchanged.
                Fuhyo1_3("Fhyo1_3Kingaku11C") = RoundDown(NDec(Fuhyo1_3("Fhyo1_3Kingaku9C")), -2)
            Else
                Fuhyo1_3("Fhyo1_3Kingaku10C") = 0
                Fuhyo1_3("Fhyo1_3Kingaku11C") = RoundDown(NDec(Fuhyo1_3("Fhyo1_3Kingaku11C")), -2)
            End If

        Else
            If NBool(Fuhyo1_3("Fhyo1_3Kingaku11CKbn")) = False Then
                Fuhyo1_3("Fhyo1_3Kingaku11C") = 0
            Else
                Fuhyo1_3("Fhyo1_3Kingaku11C") = RoundDown(NDec(Fuhyo1_3("Fhyo1_3Kingaku11C")), -2)
            End If
        End If

        ' Equal amounts take the else branch. With 10C of 78,000 and 11C of 0, 12C is 78,000 × 22
        ' / 78 = 22,000 and 13C is 0. With 11C of 122,800, 13C is 34,635.9 truncated to 34,600,
        ' and this uses 11C alone, not the difference.
        If NDec(Fuhyo1_3("Fhyo1_3Kingaku11C")) - NDec(Fuhyo1_3("Fhyo1_3Kingaku10C")) < 0 Then
            '計算式
            Fuhyo1_3("Fhyo1_3Kingaku12C") = RoundDown((NDec(Fuhyo1_3("Fhyo1_3Kingaku10C")) - NDec(Fuhyo1_3("Fhyo1_3Kingaku11C"))) * 22 / 78, 0)
            'テーブル値
            Fuhyo1_3("Fhyo1_3Kingaku13C") = 0
        Else
            '計算式
            Fuhyo1_3("Fhyo1_3Kingaku12C") = 0
            'テーブル値
            Fuhyo1_3("Fhyo1_3Kingaku13C") = RoundDown(NDec(Fuhyo1_3("Fhyo1_3Kingaku11C")) * 22 / 78, -2)
        End If

        ' The target table name and bounds of plus and minus 99,999,999,999,999 are passed, and
        ' the DataSet that comes back replaces ds and is what the caller receives.
        ds = DatasetLimitCheck(ds, _
                                "T_ShzVR030Fhyo1_3Ippan", 99999999999999D, -99999999999999D)

        Return ds
    End Function

#End Region


End Class
