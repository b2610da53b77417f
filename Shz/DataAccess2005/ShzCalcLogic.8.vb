' Recomputes the simplified-return figures in the first row of T_ShzShinkokushoKani, reading
' source amounts from the first rows of T_ShzKazeiUriage, T_ShzFhyo5Kani and M_CmmKomonsakiInfo,
' and default period dates from the user context. ShinkokushoKani first normalizes the return
' category and fills blank period dates, then walks the KaniKingaku chain in a fixed order where
' each step reads fields written by earlier steps, so reordering steps changes results. Many
' computed fields are written only when their matching Kbn flag is false, which keeps values fixed
' by hand. Fields that do not apply to categories 2 and 4, or to 1 and 2, are cleared to DBNull
' after computing, and the row is bounds-checked before the data set is returned.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Data
Imports System.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzCalcLogic

#Region "●計算（チェック系)"
    ''' <summary>
    ''' 計算（別表一(一)次葉の計算)
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="ds">モデルのデータセット</param>
    ''' <returns>モデルのデータセット</returns>
    ''' <remarks></remarks>
    Public Function ShinkokushoKani(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet

        ' Each of these four tables must hold at least one row, since Rows(0) throws on an empty
        ' table; only the first row of each is read or written.
        Dim shinkokushoKaniRow As DataRow = ds.Tables("T_ShzShinkokushoKani").Rows(0)
        Dim kazeiUriage As DataRow = ds.Tables("T_ShzKazeiUriage").Rows(0)
        Dim Fhyo5Kani As DataRow = ds.Tables("T_ShzFhyo5Kani").Rows(0)
        ' Two flags from this row steer the calculation: HojinKojinKbn decides whether
        ' KaniKingaku1 and KaniKingaku15 are seeded from sales, and JigyobunruiKbn picks the
        ' source for KaniKingaku4.
        Dim komonsaki As DataRow = ds.Tables("M_CmmKomonsakiInfo").Rows(0)

        '★===========================================================================================
        '★２．入力チェック
        '★===========================================================================================

        With shinkokushoKaniRow

            '（１）申告を行う事業年度
            '単体
            '（イ）申告の区分
            If NStr(.Item("ShinkokushoKbn"), False) <> "1" _
              And NStr(.Item("ShinkokushoKbn"), False) <> "2" _
              And NStr(.Item("ShinkokushoKbn"), False) <> "3" _
              And NStr(.Item("ShinkokushoKbn"), False) <> "4" Then
                '１（確定）を設定する
                .Item("ShinkokushoKbn") = "1"
            End If
            '（ロ）中間申告を行う事業年度
            'イ）確定申告の場合、中間申告に関する項目の値を抹消する
            If NStr(.Item("ShinkokushoKbn"), False) <> "2" And NStr(.Item("ShinkokushoKbn"), False) <> "4" Then
                ' Interim-period dates are kept only for categories 2 and 4, so any dates entered
                ' under categories 1 or 3 are discarded on every run.
                .Item("FromChukanShinkokuKikan") = DBNull.Value
                .Item("ToChukanShinkokuKikan") = DBNull.Value
            End If

            '（２）課税期間の開始の日及び終了の日
            '（２－２）事由
            'イ）　課税期間の開始の日がブランクの場合、決算期間の開始の年月日を設定する
            If .Item("FromKazeiKikan") Is DBNull.Value Then
                ' The default comes from the user context's Komonsaki, not from the komonsaki row
                ' loaded above; a date already present is left untouched.
                .Item("FromKazeiKikan") = userContext.Komonsaki.FromJigyoNendo
            End If
            'ロ）　課税期間の終了の日がブランクの場合、決算期間の終了の年月日を設定する
            If .Item("ToKazeiKikan") Is DBNull.Value Then
                .Item("ToKazeiKikan") = userContext.Komonsaki.ToJigyoNendo
            End If


            '４．申告書の計算等
            '単体
            '（１）個人事業者の場合の特例規定 
            If NBool(komonsaki.Item("HojinKojinKbn")) Then
                '（単表―OＦ(単体用)）
                'イ）　「権利金の課税期間中の取得価額（8A30）」に「売上（収入）金額（16(Fhyo5tanshuk_UriageKingaku)）」を設定する
                If Not NBool(.Item("KaniKingaku1Kbn")) Then
                    ' When KaniKingaku1Kbn is set the existing KaniKingaku1 is kept, but it is
                    ' still truncated later and feeds KaniKingaku2, so a manual value here flows
                    ' through the chain.
                    .Item("KaniKingaku1") = NDec(kazeiUriage.Item("KazeiUriageKingaku17"), False)
                End If
                'ロ）　「（９）譲渡割額 （ヲ）個人事業税特別控除額　イ　上記①②④以外の事業（8B15）　金額④」に「売上（収入）金額（16(Fhyo5tanshuk_UriageKingaku)）」を設定する
                If Not NBool(.Item("KaniKingaku15Kbn")) Then
                    ' KaniKingaku15 uses the same sales source under its own flag and is not read
                    ' again by later steps in this method.
                    .Item("KaniKingaku15") = NDec(kazeiUriage.Item("KazeiUriageKingaku17"), False)
                End If

            End If
            '（７）利子割額
            'イ）　計算した金額を設定する
            If Not NBool(.Item("KaniKingaku3Kbn")) Then
                ' KaniKingaku3 joins KaniKingaku2 in the comparison against KaniKingaku7 that
                ' decides whether KaniKingaku8 or KaniKingaku9 receives the result.
                .Item("KaniKingaku3") = NDec(Fhyo5Kani.Item("Fhyo5Kingaku2"), False)
            End If

            '（９）譲渡割額
            '（ニ）売上割額
            If Not NBool(.Item("KaniKingaku4Kbn")) Then
                ' JigyobunruiKbn false selects Fhyo5Kingaku5 and true selects Fhyo5Sanshutsu30; a
                ' set KaniKingaku4Kbn skips both and keeps the entered amount.
                If Not NBool(komonsaki.Item("JigyobunruiKbn")) Then
                    '事業区分 = 1.1 の場合, 別表五(五).個別帰属額の計（控除なし）（照会用）をセットする
                    .Item("KaniKingaku4") = NDec(Fhyo5Kani.Item("Fhyo5Kingaku5"), False)
                Else
                    '事業区分 = 1.2 の場合, 別表五(五).総額　１０％額　売上割額　×　３分の２　をセットする
                    .Item("KaniKingaku4") = NDec(Fhyo5Kani.Item("Fhyo5Sanshutsu30"), False)

                End If
            End If

            '（十四）資本割額
            If Not NBool(.Item("KaniKingaku5Kbn")) Then
                .Item("KaniKingaku5") = NDec(Fhyo5Kani.Item("Fhyo5Kingaku3"), False)
            End If

            '（十五）事業所得金額
            '①課税標準額（「１－２」の場合）
            '（イ）　千円未満の端数があるときは、これを切り捨てる。
            .Item("KaniKingaku1") = Math.RoundDown(NDec(.Item("KaniKingaku1"), False), -3)          '2010.10.18 修正
            ' KaniKingaku1 is truncated on the line above before this reads it, so the 4 percent
            ' deduction is taken from the truncated figure; for example 1,234,000 times 4 over 100
            ' gives 49,360.
            If Not NBool(.Item("KaniKingaku2Kbn")) Then
                '②事業所得控除額
                .Item("KaniKingaku2") = Math.RoundDown((NDec(.Item("KaniKingaku1"), False) * 4) / 100, 0)
            End If

            '（十九）課税事業収入金額（X１＋X２＋X３＋X４＋X５＋X６）
            .Item("KaniKingaku7") = NDec(.Item("KaniKingaku4"), False) + NDec(.Item("KaniKingaku5"), False) + NDec(.Item("KaniKingaku6"), False)

            '（二十）繰越内国法人税額のうち当期控除額
            If NDec(.Item("KaniKingaku2"), False) + NDec(.Item("KaniKingaku3"), False) - NDec(.Item("KaniKingaku7"), False) < 0 Then

                '①超えないときは、繰越内国法人税額＝Ｘ７－Ｘ２－Ｘ３
                .Item("KaniKingaku8") = NDec(.Item("KaniKingaku7"), False) - NDec(.Item("KaniKingaku2"), False) - NDec(.Item("KaniKingaku3"), False)
                ' Only one of KaniKingaku8 and KaniKingaku9 keeps a value after this If; the other
                ' is cleared so a stale value from an earlier run cannot leak into later formulas
                ' that read both.
                .Item("KaniKingaku9") = DBNull.Value
            Else
                ' Example: KaniKingaku2 49,360 plus KaniKingaku3 10,000 minus KaniKingaku7 50,000
                ' is 9,360, not negative, so KaniKingaku8 is cleared and KaniKingaku9 becomes
                ' 9,360, then 9,300 after the hundreds truncation.
                .Item("KaniKingaku8") = DBNull.Value
                '②超えるときは、繰越内国法人税額は０（繰越を行わない）
                .Item("KaniKingaku9") = NDec(.Item("KaniKingaku2"), False) + NDec(.Item("KaniKingaku3"), False) - NDec(.Item("KaniKingaku7"), False)
                '（百円未満の端数があるときは、これを切り捨てる）
                .Item("KaniKingaku9") = Math.RoundDown(NDec(.Item("KaniKingaku9"), False), -2)
            End If

            '（二十）の入力ができない場合
            If NStr(.Item("shinkokushokbn"), False) = "2" _
                Or NStr(.Item("shinkokushokbn"), False) = "4" Then
                ' （二十）「繰越内国法人税額のうち当期控除額」は入力できない　-> .Itemの抹消
                .Item("KaniKingaku8") = DBNull.Value
            End If

            '（二十一）繰越欠損金の損金算入前の所得金額又は欠損金額等
            '①明細２ｐ「11の計」がゼロ又はプラスの場合（「１－２」の場合）
            '（二十一）『繰越欠損金の損金算入前の所得金額又は欠損金額』は 0
            '②明細２ｐ「11の計」がマイナスの場合（「２－１」又は「２－２」）
            '（二十一）『繰越欠損金の損金算入前の所得金額又は欠損金額』は　明細２ｐ「11の計」
            '（百円未満の端数があるときは、これを切り捨てる）
            .Item("KaniKingaku10") = Math.RoundDown(NDec(.Item("KaniKingaku10"), False), -2)
            ' For categories 2 and 4 the truncated KaniKingaku10 is cleared before the comparison
            ' below, so an entered amount no longer affects the split into KaniKingaku11 or
            ' KaniKingaku12.
            If NStr(.Item("ShinkokushoKbn"), False) = "2" _
                Or NStr(.Item("ShinkokushoKbn"), False) = "4" Then
                .Item("KaniKingaku10") = DBNull.Value
            End If

            '明細２ｐ「11の計」>= 0
            If NDec(.Item("KaniKingaku9"), False) - NDec(.Item("KaniKingaku10"), False) >= 0 Then
                ' The difference goes to KaniKingaku11 when not negative and, reversed, to
                ' KaniKingaku12 otherwise, so both hold non-negative amounts and the sign is
                ' carried by which field is filled.
                .Item("KaniKingaku11") = NDec(.Item("KaniKingaku9"), False) - NDec(.Item("KaniKingaku10"), False)
                '百円未満の端数があるときは、これを切り捨てる
                .Item("KaniKingaku11") = Math.RoundDown(NDec(.Item("KaniKingaku11"), False), -2)
                .Item("KaniKingaku12") = DBNull.Value
            Else
                .Item("KaniKingaku11") = DBNull.Value
                '明細２ｐ「11」/  「所得の金額、欠損金額（11)」はマイナス符号を打てないため、
                .Item("KaniKingaku12") = NDec(.Item("KaniKingaku10"), False) - NDec(.Item("KaniKingaku9"), False)
                '百円未満の端数があるときは、これを切り捨てる
                .Item("KaniKingaku12") = Math.RoundDown(NDec(.Item("KaniKingaku12"), False), -2)
            End If

            '（二十二）の入力ができない場合
            If NStr(.Item("shinkokushokbn"), False) = "2" _
                Or NStr(.Item("shinkokushokbn"), False) = "4" Then
                ' This clearing runs after the split, so for categories 2 and 4 a negative
                ' difference leaves both KaniKingaku11 and KaniKingaku12 empty.
                .Item("KaniKingaku12") = DBNull.Value
            End If

            '（二十四）差し引き所得の金額
            ' ＝【（二十）繰越内国法人税額のうち当期控除額】×-1(プラスをマイナスに）＋ 【（二十一）明細２ｐ（11の計）：欠損金額等】
            .Item("KaniKingaku14") = NDec(.Item("KaniKingaku8"), False) * -1 + NDec(.Item("KaniKingaku11"), False) - NDec(.Item("KaniKingaku12"), False) - NDec(.Item("KaniKingaku13"), False)
            '（百円未満の端数があるときは、これを切り捨てる）
            .Item("KaniKingaku14") = Math.RoundDown(NDec(.Item("KaniKingaku14"), False), -2)

            '（三）確定申告において、中間申告に関する控除を行う場合
            If NStr(.Item("ShinkokushoKbn"), False) = "1" _
                Or NStr(.Item("ShinkokushoKbn"), False) = "2" Then
                ''①確定申告において、（十五）『控除対象中間被徴収譲渡割額』（15の額）、（十六）『控除対象中間納付譲渡割額』（16の額）を入力
                ' （十七）2ヵ月分譲渡割　-> 2ヵ月分所得割額
                .Item("KaniKingaku13") = DBNull.Value
                ' （十八）当期納付すべき所得割額　-> 当期差し引き納付税額
                .Item("KaniKingaku14") = DBNull.Value
            End If

            'イ　確定申告(決算において仮決算による中間申告書を提出している場合を除く)、中間（確定）申告、仮決算による中間申告の場合（確定、中間、仮それぞれ異なる）
            '課税標準に対する税額が、控除所得税額等相当額より少ないため、還付金額（14の額）が発生する場合の還付申告（等）であり、（３）に該当しなくなる場合
            '（十四）当期納付すべき所得割額　-> 「金額（１）」から「金額（２）」を差し引いた金額が、マイナスとなる。
            If NStr(.Item("ShinkokushoKbn"), False) = "4" _
                And NDec(.Item("KaniKingaku14"), False) < 0 Then
                ' （十四）当期納付すべき所得割額　-> 未入力に戻す
                .Item("KaniKingaku14") = DBNull.Value
            End If

            '（二十七）課税対象外所得額
            .Item("KaniKingaku17") = NDec(.Item("KaniKingaku8"), False)
            ' KaniKingaku17 copies KaniKingaku8, which categories 2 and 4 already had cleared;
            ' clearing KaniKingaku17 here also settles KaniKingaku19, which is derived from it
            ' next.
            If NStr(.Item("ShinkokushoKbn"), False) = "2" _
                Or NStr(.Item("ShinkokushoKbn"), False) = "4" Then
                '（二十七）課税対象外所得額　-> 削除
                .Item("KaniKingaku17") = DBNull.Value
            End If
            '（二十八）課税対象所得額
            .Item("KaniKingaku18") = NDec(.Item("KaniKingaku9"), False)
            '（百円未満の端数があるときは、これを切り捨てる）
            .Item("KaniKingaku18") = Math.RoundDown(NDec(.Item("KaniKingaku18"), False), -2)
            '（二十九）２／１(１か月分)税率相当額
            .Item("KaniKingaku19") = Math.RoundDown(NDec(.Item("KaniKingaku17"), False) * 0.25D, 0)
            ' KaniKingaku19 is a quarter of KaniKingaku17 cut to whole units, so 1,000 gives 250;
            ' categories 2 and 4 then lose it.
            If NStr(.Item("ShinkokushoKbn"), False) = "2" _
                Or NStr(.Item("ShinkokushoKbn"), False) = "4" Then
                '（二十九）２／１（１月分）税率相当額　-> 削除
                .Item("KaniKingaku19") = DBNull.Value
            End If
            '一円未満の端数があるときは、これを切り捨てる
            .Item("KaniKingaku20") = Math.RoundDown(NDec(.Item("KaniKingaku18"), False) * 0.25D, 0)
            '（三十）差し引き２／１(１か月分)相当額
            '①（二十九）の額がある場合　-> 今回納付すべき税額（８５）
            '②（二十九）の額がない場合 　-> 還付金額（１７０）
            .Item("KaniKingaku20") = Math.RoundDown(NDec(.Item("KaniKingaku20"), False), -2)
            ' KaniKingaku21 is not derived in this method; whatever value the row holds is only
            ' truncated to hundreds before it is compared with KaniKingaku20.
            .Item("KaniKingaku21") = Math.RoundDown(NDec(.Item("KaniKingaku21"), False), -2)                     '2010.10.18 追加

            ' By this point KaniKingaku20 is a quarter of KaniKingaku18, cut first to whole units
            ' and then to hundreds, and unlike KaniKingaku21 it is kept for every category.
            If NStr(.Item("ShinkokushoKbn"), False) = "2" _
                Or NStr(.Item("ShinkokushoKbn"), False) = "4" Then
                '（三十一）確定税（控除対象外法人税額・譲渡割額基本）（２１７から２２０を減算した額）　-> 削除
                .Item("KaniKingaku21") = DBNull.Value
            End If


            'イ　（二十九）が（二十八）の額より高い場合
            If NDec(.Item("KaniKingaku20"), False) - NDec(.Item("KaniKingaku21"), False) >= 0 Then
                '①超えないときは、その額
                .Item("KaniKingaku22") = NDec(.Item("KaniKingaku20"), False) - NDec(.Item("KaniKingaku21"), False)
                ' KaniKingaku22 and KaniKingaku23 follow the same pattern as 11 and 12: a payment
                ' lands in 22, a refund lands in 23 as a positive number, and the unused side is
                ' cleared.
                .Item("KaniKingaku22") = Math.RoundDown(NDec(.Item("KaniKingaku22"), False), -2)
                .Item("KaniKingaku23") = DBNull.Value
            Else
                'ロ（二十九）が( 二十八）の額より低い場合
                .Item("KaniKingaku22") = DBNull.Value
                ' Example: KaniKingaku20 3,000 and KaniKingaku21 5,000 differ by -2,000, so
                ' KaniKingaku22 is cleared and the sign flip makes KaniKingaku23 2,000.
                .Item("KaniKingaku23") = (NDec(.Item("KaniKingaku20"), False) - NDec(.Item("KaniKingaku21"), False)) * -1
                '（百円未満の端数があるときは、これを切り捨てる）
                .Item("KaniKingaku23") = Math.RoundDown(NDec(.Item("KaniKingaku23"), False), -2)
            End If
            ' Categories 2 and 4 lose KaniKingaku23 but keep KaniKingaku22, so only the payment
            ' side survives for them.
            If NStr(.Item("ShinkokushoKbn"), False) = "2" _
                Or NStr(.Item("ShinkokushoKbn"), False) = "4" Then
                '（三十二）２／１納付（還付）額　-> 削除
                .Item("KaniKingaku23") = DBNull.Value
            End If

            '（二十五）当期確定税額
            .Item("KaniKingaku25") = (NDec(.Item("KaniKingaku19"), False) * -1 + NDec(.Item("KaniKingaku22"), False) - NDec(.Item("KaniKingaku23"), False)) - NDec(.Item("KaniKingaku24"), False)
            '（百円未満の端数があるときは、これを切り捨てる）
            .Item("KaniKingaku25") = Math.RoundDown(NDec(.Item("KaniKingaku25"), False), -2)

            '（四）仮決算による中間申告の場合
            If NStr(.Item("ShinkokushoKbn"), False) = "1" _
                Or NStr(.Item("ShinkokushoKbn"), False) = "2" Then
                '不要
                .Item("KaniKingaku24") = DBNull.Value
                ' KaniKingaku25 was just computed from 19, 22, 23 and 24; for categories 1 and 2
                ' it is discarded along with KaniKingaku24, and KaniKingaku13 and KaniKingaku14
                ' were cleared earlier, so these four can hold values only for categories 3 and 4.
                .Item("KaniKingaku25") = DBNull.Value
            End If

            'イ　確定申告(決算において仮決算による中間申告書を提出している場合を除く)、中間（確定）申告、仮決算による中間申告の場合（確定、中間、仮それぞれ異なる）
            '（二十五）当期確定税額（230） が負数の場合
            If NStr(.Item("ShinkokushoKbn"), False) = "4" _
                And NDec(.Item("KaniKingaku25"), False) < 0 Then
                ' （二十五）当期確定税額（230） -> 未入力に戻す
                .Item("KaniKingaku25") = DBNull.Value
            End If

            '（三十三）既に納付の確定した税額
            'イ）　「仮決算による中間申告」以外の場合
            If NStr(.Item("ShinkokushoKbn"), False) = "1" _
                Or NStr(.Item("ShinkokushoKbn"), False) = "2" Then
                'ロ）　「確定申告分」「中間申告（予定申告）分」の場合
                .Item("KaniKingaku26") = (NDec(.Item("KaniKingaku11"), False) + NDec(.Item("KaniKingaku22"), False)) - (NDec(.Item("KaniKingaku8"), False) + NDec(.Item("KaniKingaku12"), False) + NDec(.Item("KaniKingaku19"), False) + NDec(.Item("KaniKingaku23"), False))
            ElseIf NStr(.Item("ShinkokushoKbn"), False) = "3" _
                Or NStr(.Item("ShinkokushoKbn"), False) = "4" Then
                ' Categories 3 and 4 sum KaniKingaku14 and KaniKingaku25, which the category 1 and
                ' 2 clearing left intact, though category 4 may have reset either one when it was
                ' negative. Because the category was normalized to 1 through 4 at the start, one
                ' of the two branches always writes KaniKingaku26.
                .Item("KaniKingaku26") = NDec(.Item("KaniKingaku14"), False) + NDec(.Item("KaniKingaku25"), False)
            End If
            ' A negative KaniKingaku26 is cleared only for categories 2 and 4; for categories 1
            ' and 3 a negative total stays in the row.
            If (NStr(.Item("ShinkokushoKbn"), False) = "2" _
                Or NStr(.Item("ShinkokushoKbn"), False) = "4") _
                And NDec(.Item("KaniKingaku26"), False) < 0 Then
                .Item("KaniKingaku26") = DBNull.Value
            End If

            '（四十）課税標準の売上割合の（（イ）課税標準とした金額の合計額）に変更
            If Not NBool(.Item("KazeiUriagekeiKbn")) Then
                ' The total is rebuilt from the five entered amounts unless KazeiUriagekeiKbn is
                ' set, in which case the stored total is the divisor below even if it differs from
                ' their sum.
                .Item("KazeiUriagekei") = NDec(.Item("KazeiUriage1Kingaku"), False) _
                                          + NDec(.Item("KazeiUriage2Kingaku"), False) _
                                          + NDec(.Item("KazeiUriage3Kingaku"), False) _
                                          + NDec(.Item("KazeiUriage4Kingaku"), False) _
                                          + NDec(.Item("KazeiUriage5Kingaku"), False)
            End If
            'イ）　「（イ）課税標準とした金額の合計額」が「０」の場合
            If NDec(.Item("KazeiUriagekei"), False) = 0 Then
                ' 合計額が０の場合、比率に０をいれる
                If Not NBool(.Item("KazeiUriage1RateKbn")) Then
                    ' A zero total takes this branch so the divisions in the Else branch never
                    ' divide by zero; rates whose Kbn flag is set keep their stored values.
                    .Item("KazeiUriage1Rate") = 0
                End If
                If Not NBool(.Item("KazeiUriage2RateKbn")) Then
                    .Item("KazeiUriage2Rate") = 0
                End If
                If Not NBool(.Item("KazeiUriage3RateKbn")) Then
                    .Item("KazeiUriage3Rate") = 0
                End If
                If Not NBool(.Item("KazeiUriage4RateKbn")) Then
                    .Item("KazeiUriage4Rate") = 0
                End If
                If Not NBool(.Item("KazeiUriage5RateKbn")) Then
                    .Item("KazeiUriage5Rate") = 0
                End If
            Else

                ' Each rate is its amount over the total times 100, cut to one decimal place:
                ' 1,000,000 over 3,000,000 gives 33.333..., stored as 33.3. Because each rate is
                ' truncated on its own, the five rates can sum to slightly under 100.
                If Not NBool(.Item("KazeiUriage1RateKbn")) Then
                    '「様式二－七の付表（単体用）（イ）課税標準とした金額」を（四十）「（イ）課税標準とした金額の合計額」で除して小数点第二位を切り捨てた比率
                    .Item("KazeiUriage1Rate") = Math.RoundDown((NDec(.Item("KazeiUriage1Kingaku"), False) / NDec(.Item("KazeiUriagekei"), False)) * 100, 1)           '2010.10.18 修正
                End If
                If Not NBool(.Item("KazeiUriage2RateKbn")) Then
                    '「様式二－七の付表（単体用）（イ）課税標準とした金額」を（四十）「（イ）課税標準とした金額の合計額」で除して小数点第二位を切り捨てた比率
                    .Item("KazeiUriage2Rate") = Math.RoundDown((NDec(.Item("KazeiUriage2Kingaku"), False) / NDec(.Item("KazeiUriagekei"), False)) * 100, 1)           '2010.10.18 修正
                End If
                If Not NBool(.Item("KazeiUriage3RateKbn")) Then
                    '「様式二－七の付表（単体用）（イ）課税標準とした金額」を（四十）「（イ）課税標準とした金額の合計額」で除して小数点第二位を切り捨てた比率
                    .Item("KazeiUriage3Rate") = Math.RoundDown((NDec(.Item("KazeiUriage3Kingaku"), False) / NDec(.Item("KazeiUriagekei"), False)) * 100, 1)           '2010.10.18 修正
                End If
                If Not NBool(.Item("KazeiUriage4RateKbn")) Then
                    '「様式二－七の付表（単体用）（イ）課税標準とした金額」を（四十）「（イ）課税標準とした金額の合計額」で除して小数点第二位を切り捨てた比率
                    .Item("KazeiUriage4Rate") = Math.RoundDown((NDec(.Item("KazeiUriage4Kingaku"), False) / NDec(.Item("KazeiUriagekei"), False)) * 100, 1)           '2010.10.18 修正
                End If
                If Not NBool(.Item("KazeiUriage5RateKbn")) Then
                    '「様式二－七の付表（単体用）（イ）課税標準とした金額」を（四十）「（イ）課税標準とした金額の合計額」で除して小数点第二位を切り捨てた比率
                    .Item("KazeiUriage5Rate") = Math.RoundDown((NDec(.Item("KazeiUriage5Kingaku"), False) / NDec(.Item("KazeiUriagekei"), False)) * 100, 1)           '2010.10.18 修正
                End If

            End If

        End With

        'ﾌﾟﾛﾊﾟﾃｨ限度額（DBﾏｽﾀ）に基づいたチェック 
        ds = DatasetLimitCheck(ds, "T_ShzShinkokushoKani", 99999999999999D, -9999999999999D)

        ' The row is fetched again from the data set DatasetLimitCheck returned rather than
        ' through shinkokushoKaniRow, since the returned object is the one handed back to the
        ' caller.
        With ds.Tables("T_ShzShinkokushoKani").Rows(0)

            ' Rates get their own bounds of 999.9 and -999.9, far narrower than the amount bounds
            ' passed to DatasetLimitCheck, and rates kept by their Kbn flags pass through this
            ' check too.
            .Item("KazeiUriage1Rate") = LimitCheck(NDec(.Item("KazeiUriage1Rate"), False), 999.9D, -999.9D)
            .Item("KazeiUriage2Rate") = LimitCheck(NDec(.Item("KazeiUriage2Rate"), False), 999.9D, -999.9D)
            .Item("KazeiUriage3Rate") = LimitCheck(NDec(.Item("KazeiUriage3Rate"), False), 999.9D, -999.9D)
            .Item("KazeiUriage4Rate") = LimitCheck(NDec(.Item("KazeiUriage4Rate"), False), 999.9D, -999.9D)
            .Item("KazeiUriage5Rate") = LimitCheck(NDec(.Item("KazeiUriage5Rate"), False), 999.9D, -999.9D)


        End With

        ' The caller receives the data set with its first T_ShzShinkokushoKani row updated in
        ' place; the other three tables are only read.
        Return ds

    End Function

#End Region

End Class
