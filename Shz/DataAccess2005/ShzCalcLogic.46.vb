' Recalculates, in place, the first row of T_Shz10PerShinkokushoKani inside the given DataSet, and
' returns that DataSet. Each amount is normally refilled from a related form row. When the field's
' companion Kbn flag is true, the amount already stored is kept instead. The source forms are
' T_ShzVR030Fhyo4_3Kani and T_ShzVR030Fhyo5_3Kani when ShzBase selects form style 5 with
' attachment style 0; otherwise the 10% Fhyo4_1 and Fhyo5_1 tables are used. Steps run strictly in
' order, because later formulas read amounts written earlier in the method, and ShinkokushoKbn
' values 2 and 4 repeatedly zero or clamp results. The method ends with range checks on the whole
' table and tighter ones on the per-business amount and rate columns.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Shz.Data2005
Partial Public Class ShzCalcLogic

#Region "申告書（原則）の計算"

  ''' <summary>
  ''' 10％課税用_申告書（簡易）の再計算
  ''' </summary>
  ''' <param name="userContext">ユーザーコンテキスト情報</param>
  ''' <param name="ds">データセット</param>
  ''' <returns>処理後のデータセット</returns>
  Public Function Shz10PerShinkokushoKani(userContext As UserContextData, ds As DataSet) As DataSet

    ' Without the target table there is nothing to recompute, so the DataSet goes back untouched.
    ' Every other table read below is accessed through Rows(0) with no check, so each one must
    ' exist and hold at least one row.
    If ds.Tables.Contains("T_Shz10PerShinkokushoKani") = False Then Return ds

    '10％課税用_申告書（簡易）
    Dim hst10per As DataRow = ds.Tables("T_Shz10PerShinkokushoKani").Rows(0)

    '--------------------------------------------------------
    '①	10％課税用_申告書（簡易）再計算
    '--------------------------------------------------------
    '（ア）値が不正
    If NInt(hst10per("ShinkokushoKbn")) < 1 OrElse NInt(hst10per("ShinkokushoKbn")) > 4 Then
      ' Any ShinkokushoKbn outside 1 to 4 is forced to "1", so every later branch sees one of four
      ' values. All of those branches test the value as a string.
      hst10per("ShinkokushoKbn") = "1"
    End If

    '（イ）中間申告種類区分による項目の設定/項目クリア
    If NStr(hst10per("ShinkokushoKbn"), False) <> "2" _
      AndAlso NStr(hst10per("ShinkokushoKbn"), False) <> "4" Then
      ' The interim-period dates are kept only for ShinkokushoKbn 2 or 4; for 1 and 3 they are
      ' blanked.
      hst10per("FromChukanShinkokuKikan") = DBNull.Value
      hst10per("ToChukanShinkokuKikan") = DBNull.Value
    End If

    '（ウ）課税期間
    If IsDBNull(hst10per("FromKazeiKikan")) Then
      ' A missing period start defaults to the client's fiscal-year start from the user context.
      ' The end date below is filled the same way, independently.
      hst10per("FromKazeiKikan") = userContext.Komonsaki.FromJigyoNendo
    End If
    If IsDBNull(hst10per("ToKazeiKikan")) Then
      hst10per("ToKazeiKikan") = userContext.Komonsaki.ToJigyoNendo
    End If

    '（エ）税率の頭切り捨て
    Dim hKazeihyojun As DataRow = ds.Tables("T_Shz10PerKazeihyojun").Rows(0)
    '（エ）－１）課税標準額から控除する消費税額 
    If Not NBool(hst10per("KaniKingaku1Kbn")) Then
      ' With the flag off, the amount is taken from Kingaku1 of T_Shz10PerKazeihyojun. In both
      ' branches it is cut at the -3 digit position, so a stored value is also re-truncated on
      ' every run.
      hst10per("KaniKingaku1") = RoundDown(NDec(hKazeihyojun("Kingaku1"), False), -3)
    Else
      hst10per("KaniKingaku1") = RoundDown(NDec(hst10per("KaniKingaku1"), False), -3)
    End If
    '（エ）－２）返還等対価に係る税額
    If Not NBool(hst10per("KaniKingaku2Kbn")) Then
      ' Unlike KaniKingaku1, this value is copied without any truncation.
      hst10per("KaniKingaku2") = NDec(hKazeihyojun("Kingaku11"), False)
    End If


    '（オ）項目の設定
    '①	「第四表（３）次葉（簡易課税用5種用）」のデータ
    Dim hSya43ji As DataRow
    '②	「第四表（１）（簡易課税用5種用）」のデータ
    Dim hSya41 As DataRow
    Dim hBase As DataRow = ds.Tables("T_ShzBase").Rows(0)
    Dim flgSya43ji As Boolean = False
    ' Equals compares the column values with the strings "5" and "0". The resulting flag picks
    ' which form family (Fhyo4_3/Fhyo5_3 or Fhyo4_1/Fhyo5_1) feeds every later copy.
    If hBase("ShinkokushoYoshikiKbn").Equals("5") AndAlso hBase("FuhyoYoshikiKbn").Equals("0") Then

      ' Only one of hSya43ji and hSya41 is ever assigned. Every later read is guarded by
      ' flgSya43ji, so any new read of either row must sit behind the same test.
      hSya43ji = ds.Tables("T_ShzVR030Fhyo4_3Kani").Rows(0)
      flgSya43ji = True
    Else

      hSya41 = ds.Tables("T_Shz10PerFhyo4_1Kani").Rows(0)
    End If
    '（カ）「第四表（３）次葉（簡易課税用5種用）」がＤＢ出力の場合
    If Not NBool(hst10per("KaniKingaku3Kbn")) Then
      If flgSya43ji = True Then
        ' The Fhyo4_3 source uses the column-C totals, while the Fhyo4_1 source below uses column
        ' F.
        hst10per("KaniKingaku3") = NDec(hSya43ji("Fhyo4_3Kingaku3C"), False)
      Else
        hst10per("KaniKingaku3") = NDec(hSya41("Fhyo4_1Kingaku3F"), False)
      End If
    End If
    '（キ）「第四表（３）次葉（簡易課税用5種用）」により計算してある場合
    If Not NBool(hst10per("KaniKingaku4Kbn")) Then
      If flgSya43ji = True Then
        hst10per("KaniKingaku4") = NDec(hSya43ji("Fhyo4_3Kingaku4C"), False)
      Else
        hst10per("KaniKingaku4") = NDec(hSya41("Fhyo4_1Kingaku4F"), False)
      End If
    End If
    '（ク）中間納付における還付額
    If Not NBool(hst10per("KaniKingaku5Kbn")) Then
      ' The interim refund amount always comes from Kingaku17 of T_Shz10PerKazeihyojun, whichever
      ' form family is active.
      hst10per("KaniKingaku5") = NDec(hKazeihyojun("Kingaku17"), False)
    End If
    '（ケ）合計税額から差引税額を控除した金額
    If Not NBool(hst10per("KaniKingaku6Kbn")) Then
      If flgSya43ji = True Then
        hst10per("KaniKingaku6") = NDec(hSya43ji("Fhyo4_3Kingaku6C"), False)
      Else
        hst10per("KaniKingaku6") = NDec(hSya41("Fhyo4_1Kingaku6F"), False)
      End If
    End If

    '（コ）（ス）（セ）（ソ）
    '2012/4/11コメント：２は簡易課税用５種類の処理かと思われる
    '（コ）－２）	       ２．	（エ）－２）＞	（ウ）中間納付（エ）－３）＞	（ケ）					
    '（コ）－２）－１）	② - (1+②) - ⑧≦0の場合	0 
    '（コ）－２）－２）	    (1+②) – ②-⑧＞0の場合	(1+②) – ②-⑧
    '（コ）－３）	       ①-⑨-（②+（③）-⑧）≧0の場合	① – ⑨- (②-⑧)					
    '（ス）	納付税額	           ⑦-⑨-⑩					

    '（コ）－４）	納付額が 		
    '100円未満の場合は100円、		
    '100円未満の端数が出る場合は		
    '端数切捨て		

    '（ス）－２）	納付税額がマイナスの場合は全額還付		
    '		納付税額=(1+④-⑥)-⑨-⑩		
    '												
    hst10per("KaniKingaku7") = NDec(hst10per("KaniKingaku4"), False) _
                             + NDec(hst10per("KaniKingaku5"), False) _
                             + NDec(hst10per("KaniKingaku6"), False)
    ' KaniKingaku7 is 4+5+6 from just above, and exactly one of 8 or 9 gets the non-zero
    ' difference. Example: 2=5000, 3=2000, 7=8000 gives 5000+2000-8000=-1000, so 8=1000 and 9=0.
    ' With 7=3950 instead, 2+3-7=3050, so 8=0 and 9=3050 cut below 100 to 3000.
    If NDec(hst10per("KaniKingaku2"), False) + NDec(hst10per("KaniKingaku3"), False) - NDec(hst10per("KaniKingaku7"), False) < 0 Then
      hst10per("KaniKingaku8") = NDec(hst10per("KaniKingaku7"), False) - NDec(hst10per("KaniKingaku2"), False) - NDec(hst10per("KaniKingaku3"), False)
      hst10per("KaniKingaku9") = 0D
    Else
      hst10per("KaniKingaku8") = 0D
      hst10per("KaniKingaku9") = RoundDown(NDec(hst10per("KaniKingaku2"), False) + NDec(hst10per("KaniKingaku3"), False) - NDec(hst10per("KaniKingaku7"), False), -2) '百円未満切捨て
    End If

    '簡易課税用「第四表」-「4種」用	 	         5種用の場合は行わない
    If hBase("ShinkokushoYoshikiKbn").Equals("4") Then
      ' This runs after 9 has been computed, so zeroing 8 here for style 4 with ShinkokushoKbn 2
      ' or 4 does not alter 9.
      If NStr(hst10per("ShinkokushoKbn"), False) = "2" _
        OrElse NStr(hst10per("ShinkokushoKbn"), False) = "4" Then
        hst10per("KaniKingaku8") = 0D
      End If
    End If


    '|	✖	|	「申告の種類　区分」が、「課税期間中の事業年度」の場合		
    If NStr(hst10per("ShinkokushoKbn"), False) = "2" _
      OrElse NStr(hst10per("ShinkokushoKbn"), False) = "4" Then
      ' For ShinkokushoKbn 2 or 4, 10 is cleared. Otherwise the stored value is kept but cut below
      ' 100, so 10 is an input here, not a derived figure.
      hst10per("KaniKingaku10") = 0D
    Else
      '| 	｜	上記以外の場合		
      hst10per("KaniKingaku10") = RoundDown(NDec(hst10per("KaniKingaku10"), False), -2) '項目の設定
    End If

    ' This splits 9-10 into a payable (11) and a refundable (12) part, only one of them non-zero.
    ' Example: 9=3000, 10=5000 gives 11=0 and 12=2000. With 10=1200, 11=1800 and 12=0.
    If NDec(hst10per("KaniKingaku9"), False) - NDec(hst10per("KaniKingaku10"), False) >= 0 Then
      hst10per("KaniKingaku11") = RoundDown(NDec(hst10per("KaniKingaku9"), False) - NDec(hst10per("KaniKingaku10"), False), -2) '百円未満切捨て
      hst10per("KaniKingaku12") = 0D
    Else
      hst10per("KaniKingaku11") = 0D
      hst10per("KaniKingaku12") = RoundDown(NDec(hst10per("KaniKingaku10"), False) - NDec(hst10per("KaniKingaku9"), False), -2) '百円未満切捨て
    End If


    ' The refundable part is dropped for ShinkokushoKbn 2 or 4 after the split, so 11 keeps its
    ' value.
    If NStr(hst10per("ShinkokushoKbn"), False) = "2" OrElse NStr(hst10per("ShinkokushoKbn"), False) = "4" Then
      hst10per("KaniKingaku12") = 0D
    End If


    '	納付額が	納付額が		
    '	100円未満の場合は100円、	100円未満の場合は100円、		
    '	100円未満の端数が出る場合は	100円未満の端数が出る場合は		
    '	端数切捨て	端数切捨て		

    ' 納付税額	           ⑦-⑨-⑩	
    '	納付税額がマイナスの場合は全額還付	納付税額がマイナスの場合は全額還付		
    'ｺﾒﾝﾄ差異：４種用（簡易課税用４種類の場合）	：	納付税額=(1+④-⑥)-⑨-⑩			

    If NStr(hst10per("ShinkokushoKbn"), False) = "1" _
      OrElse NStr(hst10per("ShinkokushoKbn"), False) = "2" Then
      ' ShinkokushoKbn 1 and 2 clear 13 and 14. For 3 and 4, 14 becomes -8+11-12-13 cut below 100.
      ' Example: 8=0, 11=3000, 12=0, 13=1000 gives 2000.
      hst10per("KaniKingaku13") = 0D
      hst10per("KaniKingaku14") = 0D

    Else
      hst10per("KaniKingaku14") = RoundDown(
                            (NDec(hst10per("KaniKingaku8"), False) * -1 _
                             + NDec(hst10per("KaniKingaku11"), False) _
                             - NDec(hst10per("KaniKingaku12"), False) _
                               - NDec(hst10per("KaniKingaku13"), False)) _
                              , -2)

      ' For ShinkokushoKbn 4 only, a negative 14 is floored at zero; for 3 a negative result is
      ' kept.
      If NStr(hst10per("ShinkokushoKbn"), False) = "4" _
        AndAlso NDec(hst10per("KaniKingaku14"), False) < 0 Then
        hst10per("KaniKingaku14") = 0D
      End If

    End If


    '（タ）の２	        ●	「第五表（簡易用）」を再計算する	２．申告書（原則）の計算を行うと、「第五表（簡易用）」を再計算する	
    '								
    '｜	②	「M_CmmKomonsakiInfo.JigyobunruiKbn=2(3種)」で、	「(M_CmmKomonsakiInfo.HojinKojinKbn=1(個人)　OR　ダウンロードファイルが用意されていない」で、	
    '｜	②階	を計算する	かつ「T_Shz10PerKazeiUriage」が存在する場合、＜再計算＞を行う	
    '													
    Dim Komonsaki As DataRow
    ' The client row drives two separate switches below: HojinKojinKbn for KaniKingaku15, and
    ' JigyobunruiKbn for the per-business amounts and rates.
    Komonsaki = ds.Tables("M_CmmKomonsakiInfo").Rows(0)
    If NBool(Komonsaki("HojinKojinKbn")) Then

      ' T_Shz10PerKazeiUriage is the only optional table here. When it is absent, 15 keeps its
      ' stored value even with the flag off.
      If ds.Tables.Contains("T_Shz10PerKazeiUriage") Then
        Dim hHoj51 As DataRow = ds.Tables("T_Shz10PerKazeiUriage").Rows(0)
        If Not NBool(hst10per("KaniKingaku15Kbn")) Then
          ' ｼｭｲﾄﾃﾞｰﾀﾍﾞｰｽの「T_Shz10PerKazeiUriage.KazeiUriageKingaku11」；売上高
          ' ｼｭｲﾄﾃﾞｰﾀﾍﾞｰｽの「T_Shz10PerKazeiUriage.KazeiUriageKingaku12」；賃貸収入　　　※追加行
          ' ｼｭｲﾄﾃﾞｰﾀﾍﾞｰｽの「T_Shz10PerKazeiUriage.KazeiUriageKingaku13」；雑収入
          hst10per("KaniKingaku15") = NDec(hHoj51("KazeiUriageKingaku11"), False) _
                              + NDec(hHoj51("KazeiUriageKingaku12"), False) _
                              + NDec(hHoj51("KazeiUriageKingaku13"), False)
        End If
      End If

    End If

    '課税資産の譲渡等のみを行う事業　サービス業等
    If Not NBool(hst10per("KaniKingaku17Kbn")) Then
      ' Both flags off refills 17 and 18 from the form. With 17's flag off and 18's flag on, 17 is
      ' cleared and 18 kept. With 17's flag on, 17 is kept and 18 is cleared unless 18's flag is
      ' on.
      If Not NBool(hst10per("KaniKingaku18Kbn")) Then
        If flgSya43ji = True Then
          ' 「第四表（３）次葉（簡易課税用5種用）」から編集
          '３Ｃ 項番⑩「非課税売上のある事業　その他」	係数③	③'Fhyo4_3Kingaku10C',	○	
          '３Ｃ 項番⑪	Ａ×Ｂ／Ｃ	Ａ×Ｂ／Ｃ	◎	

          hst10per("KaniKingaku17") = NDec(hSya43ji("Fhyo4_3Kingaku10C"), False)
          ' Both values come straight from the Fhyo4_3 columns, with no split by sign.
          hst10per("KaniKingaku18") = NDec(hSya43ji("Fhyo4_3Kingaku11C"), False)
        Else
          '「第四表（１）（簡易課税用5種用）｣から編集
          '　　「Ｆ」×「①」÷「②」÷0.04	-  ◎	
          If NDec(hSya41("Fhyo4_1Kingaku13F"), False) < 0 Then
            ' The sign of Fhyo4_1Kingaku13F decides the target. Example: -2500 gives 17=2500 and
            ' 18=0; 2550 gives 17=0 and 18=2550 cut below 100 to 2500.
            hst10per("KaniKingaku17") = NDec(hSya41("Fhyo4_1Kingaku13F"), False) * -1
            hst10per("KaniKingaku18") = 0D
          Else
            hst10per("KaniKingaku17") = 0D
            hst10per("KaniKingaku18") = RoundDown(NDec(hSya41("Fhyo4_1Kingaku13F"), False), -2)
          End If
        End If
      Else
        hst10per("KaniKingaku17") = 0D
      End If

    Else
      If Not NBool(hst10per("KaniKingaku18Kbn")) Then
        hst10per("KaniKingaku18") = 0D
      End If

    End If

    '非課税のある場合
    '「③」–「①」-「④」
    If hBase("ShinkokushoYoshikiKbn").Equals("4") Then
      ' This applies the same style-4 rule as for KaniKingaku8: with ShinkokushoKbn 2 or 4, 17 is
      ' cleared after the branch above has set it.
      If NStr(hst10per("ShinkokushoKbn"), False) = "2" OrElse NStr(hst10per("ShinkokushoKbn"), False) = "4" Then
        hst10per("KaniKingaku17") = 0D
      End If

    End If
    ' 19 and 20 follow the same sign split as 17 and 18, but from Fhyo4_1Kingaku16F. The negative
    ' side goes through RoundDown with 0 digits, and the positive side is cut below 100. For
    ' Fhyo4_3, columns 12C and 13C are copied as they are.
    If flgSya43ji = True Then
      hst10per("KaniKingaku19") = NDec(hSya43ji("Fhyo4_3Kingaku12C"), False)
      hst10per("KaniKingaku20") = NDec(hSya43ji("Fhyo4_3Kingaku13C"), False)
    Else
      If NDec(hSya41("Fhyo4_1Kingaku16F"), False) < 0 Then
        hst10per("KaniKingaku19") = RoundDown(NDec(hSya41("Fhyo4_1Kingaku16F"), False) * -1, 0)
        hst10per("KaniKingaku20") = 0D
      Else
        hst10per("KaniKingaku19") = 0D
        hst10per("KaniKingaku20") = RoundDown(NDec(hSya41("Fhyo4_1Kingaku16F"), False), -2)
      End If
    End If

    ' Whichever branch set 18, including a kept stored value, it is cut below 100 here before
    ' being used anywhere.
    hst10per("KaniKingaku18") = RoundDown(NDec(hst10per("KaniKingaku18"), False), -2)

    '	課税売上割合が		
    '	計算できない又は		
    '	95％以上の場合	計算できない又は	0.95以上の場合
    If NStr(hst10per("ShinkokushoKbn"), False) = "2" OrElse NStr(hst10per("ShinkokushoKbn"), False) = "4" Then
      ' This clear runs after 19 was filled from the forms, so for ShinkokushoKbn 2 or 4 the form
      ' value never survives.
      hst10per("KaniKingaku19") = 0D '課税売上割合が 計算できない又は0.95以上の場合
    End If

    If NStr(hst10per("ShinkokushoKbn"), False) = "2" OrElse NStr(hst10per("ShinkokushoKbn"), False) = "4" Then
      ' 21, like 10, is a stored input. It is cleared for ShinkokushoKbn 2 or 4 and otherwise only
      ' cut below 100.
      hst10per("KaniKingaku21") = 0D
    Else
      hst10per("KaniKingaku21") = RoundDown(NDec(hst10per("KaniKingaku21"), False), -2)
    End If


    ' This is the same payable/refundable split as 11/12, applied to 20-21. Example: 20=4000,
    ' 21=1500 gives 22=2500 and 23=0.
    If NDec(hst10per("KaniKingaku20"), False) - NDec(hst10per("KaniKingaku21"), False) >= 0 Then
      hst10per("KaniKingaku22") = RoundDown(NDec(hst10per("KaniKingaku20"), False) - NDec(hst10per("KaniKingaku21"), False), -2)
      hst10per("KaniKingaku23") = 0D
    Else
      hst10per("KaniKingaku22") = 0D
      hst10per("KaniKingaku23") = RoundDown(NDec(hst10per("KaniKingaku21"), False) - NDec(hst10per("KaniKingaku20"), False), -2)
    End If

    '		12	小売等軽減仕入に係る欄の軽減対象資産の譲渡等の税込価額の計26 の（イ）に税率を乗じて計算した金額							
    '	課税売上割合が		
    '	95％以上の場合	課税売上割合が		
    '	計算できない又は		
    '	95％以上の場合	0.95以上の場合
    If NStr(hst10per("ShinkokushoKbn"), False) = "2" OrElse NStr(hst10per("ShinkokushoKbn"), False) = "4" Then
      ' For ShinkokushoKbn 2 or 4 the refundable side is dropped after the split, as with 12.
      hst10per("KaniKingaku23") = 0D
    End If


    '中間納付の場合「ウ」-「⑧」-「(21)」-「(22)」-「(23)」=「(24)」
    '（全額控除）
    hst10per("KaniKingaku25") = RoundDown(
                                  ((NDec(hst10per("KaniKingaku19"), False) * -1) _
                                   + NDec(hst10per("KaniKingaku22"), False) _
                                   - NDec(hst10per("KaniKingaku23"), False)) _
                                    - NDec(hst10per("KaniKingaku24"), False), -2)



    '	納付額が	納付額が		
    '	100円未満の場合は100円、	100円未満の場合は100円、		
    '	100円未満の端数が出る場合は	100円未満の端数が出る場合は		
    '	端数切捨て	端数切捨て		
    '		３種用、５種用場合は行わないサービス業等560
    '		サービス業等の場合は必ず年税額を計算のため	（ア）＞（イ）の場合「（ア）」-「（イ）」					
    '		申告の種類区分が中間納付の場合でも必ず残金を納付するため行わない。			
    '		（ア）＞（イ）の場合「（ア）」-「（イ）」	中間納付の場合は、税額が0円以上は全額納税とするため行わない。					
    If NStr(hst10per("ShinkokushoKbn"), False) = "1" _
      OrElse NStr(hst10per("ShinkokushoKbn"), False) = "2" Then
      ' 25 was just computed as -19+22-23-24, cut below 100, using 24's stored value. For
      ' ShinkokushoKbn 1 or 2 both are then cleared. For 4 a negative 25 is floored at zero, while
      ' for 3 it stays negative.
      hst10per("KaniKingaku24") = 0D
      hst10per("KaniKingaku25") = 0D

    Else
      If NStr(hst10per("ShinkokushoKbn"), False) = "4" _
        AndAlso NDec(hst10per("KaniKingaku25"), False) < 0 Then
        'サービス業等の場合は必ず年税額を計算のため、0以上は全額納税とするため
        hst10per("KaniKingaku25") = 0D
      End If
    End If




    '	納付(還付）税額	    ②	
    '	日本赤十字社に対する寄附金額	′日赤寄附　データ設定場所（ＩＡ　３３０ページ）

    '自動計算項目_納付税額		
    'Ｃ33も自動計算されません。500/500		
    '									
    '自動計算項目_納付税額		
    'Ｃ33も自動計算されません。500/			
    '													
    '簡易課税用「第四表」-「4種」用	簡易課税用「第四表」-「4種」用	 	         5種用の場合は行わない				


    If Not NBool(hst10per("KaniKingaku26Kbn")) Then
      '第三十五条 【申告書を提出していた場合の控除】
      '	申告の種類区分が確定申告の場合		「②」-「⑪」-「(8)」-「⑫」-「(9)」-「⑬」-「(19)」-「⑳」-「(23)」
      '	（現金チェックが外れた状態：全額控除）
      '	申告の種類区分が中間納付の場合		「(14)」＋「(25)」
      '	（現金チェックが外れた状態：全額控除）
      '	中間納付の場合は必ず残金を納付するため		(25)が0円にります。＜不要＞
      '	納付税額がマイナスになってもそのまま処理する	(26)はマイナスにはなりません＜不要＞

      If NStr(hst10per("ShinkokushoKbn"), False) = "1" OrElse NStr(hst10per("ShinkokushoKbn"), False) = "2" Then
        ' For ShinkokushoKbn 1 or 2, the total is payable minus refundable parts. Example:
        ' 11=3000, 22=1000, 8=0, 12=0, 19=500, 23=0 gives 26=3500.
        hst10per("KaniKingaku26") = NDec(hst10per("KaniKingaku11"), False) + NDec(hst10per("KaniKingaku22"), False) _
                                    - (NDec(hst10per("KaniKingaku8"), False) + NDec(hst10per("KaniKingaku12"), False) _
                                     + NDec(hst10per("KaniKingaku19"), False) + NDec(hst10per("KaniKingaku23"), False))

      End If
      ' For 3 or 4, the total is the two interim results 14+25. Both were already floored at zero
      ' for ShinkokushoKbn 4.
      If NStr(hst10per("ShinkokushoKbn"), False) = "3" OrElse NStr(hst10per("ShinkokushoKbn"), False) = "4" Then
        hst10per("KaniKingaku26") = NDec(hst10per("KaniKingaku14"), False) + NDec(hst10per("KaniKingaku25"), False)
      End If

      ' This applies whichever formula ran: for ShinkokushoKbn 2 or 4, a negative 26 is raised to
      ' zero. All of this runs only while 26's own flag is off.
      If NStr(hst10per("ShinkokushoKbn"), False) = "2" OrElse NStr(hst10per("ShinkokushoKbn"), False) = "4" Then
        'EXCEL仕様asanyev06.xlsK43「=K37+K38=IF(K36=2,0,K40)」（中間納付は残金納税しない）

        If NDec(hst10per("KaniKingaku26"), False) < 0 Then

          hst10per("KaniKingaku26") = 0D
        End If
      End If
    End If

    '（タ）の２参照
    '売上区分別データ入力欄（第五表（１）の付表）	
    '（注１）	売上あり	売上がない	売上がないと計算ができない			
    '項目の設定	①	項目の設定	①		

    ' 売上就業の分割方式は使用しないので
    ' 売上区分の計算は行わない
    If NBool(Komonsaki("JigyobunruiKbn")) Then
      '売上区分別データ入力欄（第五表（１）の付表（簡易課税用5種用））
      Dim hHoj51 As DataRow
      ' With the business-classification flag on, the six per-business amounts and rates are
      ' copied from the active Fhyo5 form. Each column is guarded by its own Kbn flag. This block
      ' and the ratio calculation below are mutually exclusive.
      If flgSya43ji = True Then
        ' 「第五表（３）次葉（簡易課税用5種用）」から編集

        hHoj51 = ds.Tables("T_ShzVR030Fhyo5_3Kani").Rows(0)
        '７Ｃ	第１種事業に係る消費税額	×	第１種事業に係る返還等対価に係る税額	＋◎	
        '８Ｃ	第２種事業に係る消費税額	×	第２種事業に係る返還等対価に係る税額	＋◎	
        '９Ｃ	第３種事業に係る消費税額	×	第３種事業に係る返還等対価に係る税額	＋◎	
        '１０Ｃ	第４種事業に係る消費税額	×	第４種事業に係る返還等対価に係る税額	＋◎	
        '１１Ｃ	第５種事業に係る消費税額	×	第５種事業に係る返還等対価に係る税額	＋◎	
        '１２Ｃ	第６種事業に係る消費税額	×	第６種事業に係る返還等対価に係る税額	－◎	


        If Not NBool(hst10per("KazeiUriage1KingakuKbn")) Then
          ' Each amount is divided by 1000 before ToHalfAjust takes it to zero decimals. Example:
          ' 1234567 becomes 1234.567 before rounding.
          hst10per("KazeiUriage1Kingaku") = ToHalfAjust(NDec(hHoj51("Fhyo5_3Kingaku7C"), False) / 1000, 0)
        End If
        If Not NBool(hst10per("KazeiUriage2KingakuKbn")) Then
          hst10per("KazeiUriage2Kingaku") = ToHalfAjust(NDec(hHoj51("Fhyo5_3Kingaku8C"), False) / 1000, 0)
        End If
        If Not NBool(hst10per("KazeiUriage3KingakuKbn")) Then
          hst10per("KazeiUriage3Kingaku") = ToHalfAjust(NDec(hHoj51("Fhyo5_3Kingaku9C"), False) / 1000, 0)
        End If
        If Not NBool(hst10per("KazeiUriage4KingakuKbn")) Then
          hst10per("KazeiUriage4Kingaku") = ToHalfAjust(NDec(hHoj51("Fhyo5_3Kingaku10C"), False) / 1000, 0)
        End If
        If Not NBool(hst10per("KazeiUriage5KingakuKbn")) Then
          hst10per("KazeiUriage5Kingaku") = ToHalfAjust(NDec(hHoj51("Fhyo5_3Kingaku11C"), False) / 1000, 0)
        End If
        If Not NBool(hst10per("KazeiUriage6KingakuKbn")) Then
          hst10per("KazeiUriage6Kingaku") = ToHalfAjust(NDec(hHoj51("Fhyo5_3Kingaku12C"), False) / 1000, 0)
        End If

        ' Rates are copied from the Wariai columns with no scaling or rounding.
        If Not NBool(hst10per("KazeiUriage1RateKbn")) Then
          hst10per("KazeiUriage1Rate") = NDec(hHoj51("Fhyo5_3Kingaku7CWariai"), False)
        End If
        If Not NBool(hst10per("KazeiUriage2RateKbn")) Then
          hst10per("KazeiUriage2Rate") = NDec(hHoj51("Fhyo5_3Kingaku8CWariai"), False)
        End If
        If Not NBool(hst10per("KazeiUriage3RateKbn")) Then
          hst10per("KazeiUriage3Rate") = NDec(hHoj51("Fhyo5_3Kingaku9CWariai"), False)
        End If
        If Not NBool(hst10per("KazeiUriage4RateKbn")) Then
          hst10per("KazeiUriage4Rate") = NDec(hHoj51("Fhyo5_3Kingaku10CWariai"), False)
        End If
        If Not NBool(hst10per("KazeiUriage5RateKbn")) Then
          hst10per("KazeiUriage5Rate") = NDec(hHoj51("Fhyo5_3Kingaku11CWariai"), False)
        End If
        If Not NBool(hst10per("KazeiUriage6RateKbn")) Then
          hst10per("KazeiUriage6Rate") = NDec(hHoj51("Fhyo5_3Kingaku12CWariai"), False)
        End If
      Else
        ' 「第五表（１）（簡易課税用5種用）」から編集 
        Dim hSya51 As DataRow = ds.Tables("T_Shz10PerFhyo5_1Kani").Rows(0)
        '７Ｆ	第１種事業に係る消費税額	×	第１種事業に係る返還等対価に係る税額	＋◎	
        '８Ｆ	第２種事業に係る消費税額	×	第２種事業に係る返還等対価に係る税額	＋◎	
        '９Ｆ	第３種事業に係る消費税額	×	第３種事業に係る返還等対価に係る税額	＋◎	
        '１０Ｆ	第４種事業に係る消費税額	×	第４種事業に係る返還等対価に係る税額	＋◎	
        '１１Ｆ	第５種事業に係る消費税額	×	第５種事業に係る返還等対価に係る税額	＋◎	
        '１２Ｆ	第６種事業に係る消費税額	×	第６種事業に係る返還等対価に係る税額	－◎	

        If Not NBool(hst10per("KazeiUriage1KingakuKbn")) Then
          ' This is the same scaling as the Fhyo5_3 branch, but from the F columns of
          ' T_Shz10PerFhyo5_1Kani.
          hst10per("KazeiUriage1Kingaku") = ToHalfAjust(NDec(hSya51("Fhyo5_1Kingaku7F"), False) / 1000, 0)
        End If
        If Not NBool(hst10per("KazeiUriage2KingakuKbn")) Then
          hst10per("KazeiUriage2Kingaku") = ToHalfAjust(NDec(hSya51("Fhyo5_1Kingaku8F"), False) / 1000, 0)
        End If
        If Not NBool(hst10per("KazeiUriage3KingakuKbn")) Then
          hst10per("KazeiUriage3Kingaku") = ToHalfAjust(NDec(hSya51("Fhyo5_1Kingaku9F"), False) / 1000, 0)
        End If
        If Not NBool(hst10per("KazeiUriage4KingakuKbn")) Then
          hst10per("KazeiUriage4Kingaku") = ToHalfAjust(NDec(hSya51("Fhyo5_1Kingaku10F"), False) / 1000, 0)
        End If
        If Not NBool(hst10per("KazeiUriage5KingakuKbn")) Then
          hst10per("KazeiUriage5Kingaku") = ToHalfAjust(NDec(hSya51("Fhyo5_1Kingaku11F"), False) / 1000, 0)
        End If
        If Not NBool(hst10per("KazeiUriage6KingakuKbn")) Then
          hst10per("KazeiUriage6Kingaku") = ToHalfAjust(NDec(hSya51("Fhyo5_1Kingaku12F"), False) / 1000, 0)
        End If

        ' As above, rates are copied unchanged from the F-column Wariai fields.
        If Not NBool(hst10per("KazeiUriage1RateKbn")) Then
          hst10per("KazeiUriage1Rate") = NDec(hSya51("Fhyo5_1Kingaku7FWariai"), False)
        End If
        If Not NBool(hst10per("KazeiUriage2RateKbn")) Then
          hst10per("KazeiUriage2Rate") = NDec(hSya51("Fhyo5_1Kingaku8FWariai"), False)
        End If
        If Not NBool(hst10per("KazeiUriage3RateKbn")) Then
          hst10per("KazeiUriage3Rate") = NDec(hSya51("Fhyo5_1Kingaku9FWariai"), False)
        End If
        If Not NBool(hst10per("KazeiUriage4RateKbn")) Then
          hst10per("KazeiUriage4Rate") = NDec(hSya51("Fhyo5_1Kingaku10FWariai"), False)
        End If
        If Not NBool(hst10per("KazeiUriage5RateKbn")) Then
          hst10per("KazeiUriage5Rate") = NDec(hSya51("Fhyo5_1Kingaku11FWariai"), False)
        End If
        If Not NBool(hst10per("KazeiUriage6RateKbn")) Then
          hst10per("KazeiUriage6Rate") = NDec(hSya51("Fhyo5_1Kingaku12FWariai"), False)
        End If
      End If
    End If

    '（ク）－１．		売上区分別データ入力欄（簡易課税用）のデータがない		
    'ｺﾒﾝﾄ差異：４種用（簡易課税用４種類の場合）	：	自動計算項目			
    If Not NBool(Komonsaki("JigyobunruiKbn")) Then
      'EXCEL仕様asanyev06.xlsK47「=M_CmmKomonsakiInfo.JigyobunruiKbn」（事業分類）=1 の場合

      Dim uriSum As Decimal = System.Math.Max(0D, NDec(hst10per("KazeiUriage1Kingaku"), False)) _
                            + System.Math.Max(0D, NDec(hst10per("KazeiUriage2Kingaku"), False)) _
                            + System.Math.Max(0D, NDec(hst10per("KazeiUriage3Kingaku"), False)) _
                            + System.Math.Max(0D, NDec(hst10per("KazeiUriage4Kingaku"), False)) _
                            + System.Math.Max(0D, NDec(hst10per("KazeiUriage5Kingaku"), False)) _
                            + System.Math.Max(0D, NDec(hst10per("KazeiUriage6Kingaku"), False))
      ' Negative amounts count as zero in the total. A zero total clears each unflagged rate
      ' instead of dividing by zero.
      If uriSum = 0 Then
        If Not NBool(hst10per("KazeiUriage1RateKbn")) Then
          hst10per("KazeiUriage1Rate") = 0D
        End If
        If Not NBool(hst10per("KazeiUriage2RateKbn")) Then
          hst10per("KazeiUriage2Rate") = 0D
        End If
        If Not NBool(hst10per("KazeiUriage3RateKbn")) Then
          hst10per("KazeiUriage3Rate") = 0D
        End If
        If Not NBool(hst10per("KazeiUriage4RateKbn")) Then
          hst10per("KazeiUriage4Rate") = 0D
        End If
        If Not NBool(hst10per("KazeiUriage5RateKbn")) Then
          hst10per("KazeiUriage5Rate") = 0D
        End If
        If Not NBool(hst10per("KazeiUriage6RateKbn")) Then
          hst10per("KazeiUriage6Rate") = 0D
        End If
      Else
        ' Each rate is the amount's share of uriSum as a percentage, cut to one decimal and then
        ' passed to RoundFrom0To100. Example: amounts 300 and 700 give 30.0 and 70.0. The
        ' numerator is the raw amount, so a negative amount gives a negative share before that
        ' call.
        If Not NBool(hst10per("KazeiUriage1RateKbn")) Then
          hst10per("KazeiUriage1Rate") = RoundDown(NDec(hst10per("KazeiUriage1Kingaku"), False) / uriSum * 100, 1)
          hst10per("KazeiUriage1Rate") = RoundFrom0To100(NDec(hst10per("KazeiUriage1Rate"), False))
        End If
        If Not NBool(hst10per("KazeiUriage2RateKbn")) Then
          hst10per("KazeiUriage2Rate") = RoundDown(NDec(hst10per("KazeiUriage2Kingaku"), False) / uriSum * 100, 1)
          hst10per("KazeiUriage2Rate") = RoundFrom0To100(NDec(hst10per("KazeiUriage2Rate"), False))
        End If
        If Not NBool(hst10per("KazeiUriage3RateKbn")) Then
          hst10per("KazeiUriage3Rate") = RoundDown(NDec(hst10per("KazeiUriage3Kingaku"), False) / uriSum * 100, 1)
          hst10per("KazeiUriage3Rate") = RoundFrom0To100(NDec(hst10per("KazeiUriage3Rate"), False))
        End If
        If Not NBool(hst10per("KazeiUriage4RateKbn")) Then
          hst10per("KazeiUriage4Rate") = RoundDown(NDec(hst10per("KazeiUriage4Kingaku"), False) / uriSum * 100, 1)
          hst10per("KazeiUriage4Rate") = RoundFrom0To100(NDec(hst10per("KazeiUriage4Rate"), False))
        End If
        If Not NBool(hst10per("KazeiUriage5RateKbn")) Then
          hst10per("KazeiUriage5Rate") = RoundDown(NDec(hst10per("KazeiUriage5Kingaku"), False) / uriSum * 100, 1)
          hst10per("KazeiUriage5Rate") = RoundFrom0To100(NDec(hst10per("KazeiUriage5Rate"), False))
        End If
        If Not NBool(hst10per("KazeiUriage6RateKbn")) Then
          hst10per("KazeiUriage6Rate") = RoundDown(NDec(hst10per("KazeiUriage6Kingaku"), False) / uriSum * 100, 1)
          hst10per("KazeiUriage6Rate") = RoundFrom0To100(NDec(hst10per("KazeiUriage6Rate"), False))
        End If
      End If
    End If

    '--------------------------------------------------------
    '②	10％課税用_申告書（簡易）上限チェック
    '--------------------------------------------------------
    '上限チェック
    With hst10per
      ' Every numeric column of the table is bounded to 14 digits. The returned DataSet replaces
      ' ds, so all later reads use it.
      ds = DatasetLimitCheck(ds, "T_Shz10PerShinkokushoKani", 99999999999999D, -99999999999999D)
    End With

    '項目型チェック
    Dim hTbl As DataRow = ds.Tables("T_Shz10PerShinkokushoKani").Rows(0)

    '項目型チェック
    With hTbl
      ' The row is re-read from the DataSet returned above. The per-business amounts then get the
      ' tighter 11-digit bound, and the rates get ±999.9.
      .Item("KazeiUriage1Kingaku") _
          = LimitCheck(.Item("KazeiUriage1Kingaku"), 99999999999D, -99999999999D)
      .Item("KazeiUriage2Kingaku") _
          = LimitCheck(.Item("KazeiUriage2Kingaku"), 99999999999D, -99999999999D)
      .Item("KazeiUriage3Kingaku") _
          = LimitCheck(.Item("KazeiUriage3Kingaku"), 99999999999D, -99999999999D)
      .Item("KazeiUriage4Kingaku") _
          = LimitCheck(.Item("KazeiUriage4Kingaku"), 99999999999D, -99999999999D)
      .Item("KazeiUriage5Kingaku") _
          = LimitCheck(.Item("KazeiUriage5Kingaku"), 99999999999D, -99999999999D)
      .Item("KazeiUriage6Kingaku") _
          = LimitCheck(.Item("KazeiUriage6Kingaku"), 99999999999D, -99999999999D)
      .Item("KazeiUriage1Rate") _
          = LimitCheck(.Item("KazeiUriage1Rate"), 999.9D, -999.9D)
      .Item("KazeiUriage2Rate") _
          = LimitCheck(.Item("KazeiUriage2Rate"), 999.9D, -999.9D)
      .Item("KazeiUriage3Rate") _
          = LimitCheck(.Item("KazeiUriage3Rate"), 999.9D, -999.9D)
      .Item("KazeiUriage4Rate") _
          = LimitCheck(.Item("KazeiUriage4Rate"), 999.9D, -999.9D)
      .Item("KazeiUriage5Rate") _
          = LimitCheck(.Item("KazeiUriage5Rate"), 999.9D, -999.9D)
      .Item("KazeiUriage6Rate") _
          = LimitCheck(.Item("KazeiUriage6Rate"), 999.9D, -999.9D)
    End With

    ' Both this path and the early return hand back the DataSet object the caller sees, with its
    ' first row of T_Shz10PerShinkokushoKani updated.
    Return ds

  End Function

#End Region

End Class
