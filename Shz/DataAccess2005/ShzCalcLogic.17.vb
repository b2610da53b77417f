Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.DataAccess

Partial Public Class ShzCalcLogic

#Region " 消費税 "
#Region " 個人・法人 "
#Region " 記載所簡易課税 "
  ''' <summary>
  ''' 16.消費税 第8-(22)号様式 確定申告書(簡易課税用)(一般用)
  ''' </summary>
  ''' <param name="userContext">ユーザコンテキスト</param>
  ''' <param name="ds">申告書データ</param>
  Public Function Shz8PerShinkokushoKani(ByVal userContext As UserContextData _
                                           , ByVal ds As DataSet) As DataSet

    ' Fills the simplified-taxation return row from schedules 4, 5 and 5-2, the base row and the
    ' client info. A field whose matching ...Kbn flag is true was fixed by hand and is not
    ' overwritten, except where a line below rounds or zeroes it regardless.
    Dim dr, row2 As DataRow                                     '帳票データ
    Dim row4 As DataRow                                     '付表4(簡易課税用)
    Dim row5 As DataRow                                     '付表5(簡易課税用)
    Dim row5_2 As DataRow                                     '付表5-2(簡易課税用)
    Dim rowBase As DataRow                                     '申告基本情報テーブル
    Dim moto As DataRow                                      '基本情報データ

    ' Each of these six tables must hold at least one row, since Rows(0) throws on an empty table.
    dr = ds.Tables("T_Shz8perShinkokushoKani").Rows(0)
    row4 = ds.Tables("T_Shz8perFhyo4Kani").Rows(0)
    row5 = ds.Tables("T_Shz8perFhyo5Kani").Rows(0)
    row5_2 = ds.Tables("T_Shz8perFhyo5_2Kani").Rows(0)
    rowBase = ds.Tables("T_ShzBase").Rows(0)
    ' moto is read from the client info table. Only its first row counts, so with several clients
    ' in the set the first one decides both branch flags.
    moto = ds.Tables("M_CmmKomonsakiInfo").Rows(0)

    With dr
      ''入出力項目
      '申告書区分
      If NStr(.Item("ShinkokushoKbn")) <> "1" And _
         NStr(.Item("ShinkokushoKbn")) <> "2" And _
         NStr(.Item("ShinkokushoKbn")) <> "3" And _
         NStr(.Item("ShinkokushoKbn")) <> "4" Then
        ' Any return kind other than 1 to 4 falls back to "1". Later steps test kinds 2 and 4 to
        ' zero refund-side lines and floor totals at zero.
        .Item("ShinkokushoKbn") = "1"
      End If

      ' After the fallback above the kind is always 1 to 4, so kinds 1 and 3 lose any interim
      ' dates that were entered.
      If NStr(.Item("ShinkokushoKbn")) <> "2" And _
         NStr(.Item("ShinkokushoKbn")) <> "4" Then

        ' Interim period dates are kept only for kinds 2 and 4.
        .Item("FromChukanShinkokuKikan") = DBNull.Value
        .Item("ToChukanShinkokuKikan") = DBNull.Value
      End If

      '課税期間が入っていない場合、消費税期間から取得
      If .Item("FromKazeiKikan") Is DBNull.Value Then
        ' A missing taxable period defaults to the fiscal year held in the user context.
        .Item("FromKazeiKikan") = userContext.Komonsaki.FromJigyoNendo
      End If
      ' Each bound is filled on its own. A return with only the start date missing keeps its
      ' entered end date.
      If .Item("ToKazeiKikan") Is DBNull.Value Then
        .Item("ToKazeiKikan") = userContext.Komonsaki.ToJigyoNendo
      End If

      '様式区分が「旧様式」の時
      If NStr(rowBase.Item("FuhyoYoshikiKbn")) = "1" Then
        If Not NBool(.Item("KaniKingaku1Kbn")) Then
          .Item("KaniKingaku1") = NDec(row4.Item("Fhyo4Kingaku1D"))
        End If

        If Not NBool(.Item("KaniKingaku2Kbn")) Then
          .Item("KaniKingaku2") = NDec(row4.Item("Fhyo4Kingaku2D"))
        End If

        If Not NBool(.Item("KaniKingaku3Kbn")) Then
          .Item("KaniKingaku3") = NDec(row4.Item("Fhyo4Kingaku3D"))
        End If

        If Not NBool(.Item("KaniKingaku4Kbn")) Then
          .Item("KaniKingaku4") = NDec(row4.Item("Fhyo4Kingaku4D"))
        End If

        If Not NBool(.Item("KaniKingaku5Kbn")) Then
          .Item("KaniKingaku5") = NDec(row4.Item("Fhyo4Kingaku5D"))
        End If

        If Not NBool(.Item("KaniKingaku6Kbn")) Then
          .Item("KaniKingaku6") = NDec(row4.Item("Fhyo4Kingaku6D"))
        End If

        If NBool(moto.Item("HojinKojinKbn")) Then
          If ds.Tables.Contains("T_Shz8perKazeiUriage") Then
            row2 = ds.Tables("T_Shz8perKazeiUriage").Rows(0)
            If Not NBool(.Item("KaniKingaku15Kbn")) Then
              .Item("KaniKingaku15") = NDec(row2.Item("KazeiUriageKingaku16"))
            End If
          End If
        End If

        If Not NBool(.Item("KaniKingaku17Kbn")) Then
          If NDec(row4.Item("Fhyo4Kingaku13D")) < 0 Then
            .Item("KaniKingaku17") = NDec(row4.Item("Fhyo4Kingaku13D")) * -1
            If Not NBool(.Item("KaniKingaku18kbn")) Then
              .Item("KaniKingaku18") = 0
            Else
              .Item("KaniKingaku17") = 0
            End If
          ElseIf NDec(row4.Item("Fhyo4Kingaku13D")) >= 0 Then
            .Item("KaniKingaku17") = 0
            If Not NBool(.Item("KaniKingaku18kbn")) Then
              .Item("KaniKingaku18") = Math.RoundDown(NDec(row4.Item("Fhyo4Kingaku13D")), -2)
            End If
          End If
        Else
          ' With 17 fixed by hand, an unfixed 18 is zeroed rather than taken from 13D.
          If Not NBool(.Item("KaniKingaku18Kbn")) Then
            .Item("KaniKingaku18") = 0
          End If
        End If

        If Not NBool(.Item("KaniKingaku17Kbn")) Then
          If NDec(row4.Item("Fhyo4Kingaku16D")) < 0 Then
            .Item("KaniKingaku19") = NDec(row4.Item("Fhyo4Kingaku16D")) * -1
            If Not NBool(.Item("KaniKingaku18Kbn")) Then
              .Item("KaniKingaku20") = 0
            Else
              .Item("KaniKingaku19") = 0
              .Item("KaniKingaku20") = Math.RoundDown((NDec(.Item("KaniKingaku18")) * 17) / 63, -2)
            End If
          Else
            .Item("KaniKingaku19") = 0
            If Not NBool(.Item("KaniKingaku18Kbn")) Then
              .Item("KaniKingaku20") = Math.RoundDown(NDec(row4.Item("Fhyo4Kingaku16D")), -2)
            Else
              .Item("KaniKingaku20") = Math.RoundDown((NDec(.Item("KaniKingaku18")) * 17) / 63, -2)
            End If
          End If
        Else
          .Item("KaniKingaku19") = Math.RoundDown((NDec(.Item("KaniKingaku17")) * 17) / 63, 0)
          If Not NBool(.Item("KaniKingaku18Kbn")) Then
            .Item("KaniKingaku20") = 0
          Else
            .Item("KaniKingaku20") = Math.RoundDown((NDec(.Item("KaniKingaku18")) * 17) / 63, -2)
          End If
        End If

        '事業区分が「1.単一事業」の時
        If NBool(moto.Item("JigyobunruiKbn")) Then
          '課税売上額１千円を設定
          If Not NBool(.Item("KazeiUriage1KingakuKbn")) Then
            ' Converted to thousands of yen. Example: 1,234,567 becomes 1,234.567 before rounding
            ' to an integer.
            .Item("KazeiUriage1Kingaku") = Math.ToHalfAjust(NDec(row5_2.Item("Fhyo5_2Kingaku7D")) / 1000, 0)
          End If
          If Not NBool(.Item("KazeiUriage2KingakuKbn")) Then
            .Item("KazeiUriage2Kingaku") = Math.ToHalfAjust(NDec(row5_2.Item("Fhyo5_2Kingaku8D")) / 1000, 0)
          End If
          If Not NBool(.Item("KazeiUriage3KingakuKbn")) Then
            .Item("KazeiUriage3Kingaku") = Math.ToHalfAjust(NDec(row5_2.Item("Fhyo5_2Kingaku9D")) / 1000, 0)
          End If
          If Not NBool(.Item("KazeiUriage4KingakuKbn")) Then
            .Item("KazeiUriage4Kingaku") = Math.ToHalfAjust(NDec(row5_2.Item("Fhyo5_2Kingaku10D")) / 1000, 0)
          End If
          If Not NBool(.Item("KazeiUriage5KingakuKbn")) Then
            .Item("KazeiUriage5Kingaku") = Math.ToHalfAjust(NDec(row5_2.Item("Fhyo5_2Kingaku11D")) / 1000, 0)
          End If
          If Not NBool(.Item("KazeiUriagekeiKbn")) Then
            .Item("KazeiUriagekei") = Math.ToHalfAjust(NDec(row5_2.Item("Fhyo5_2Kingaku6D")) / 1000, 0)
          End If

          ' Old-format shares are copied as stored, with no rounding or 0 to 100 clamp here. Only
          ' the ±999.9 limit at the end applies to them.
          If Not NBool(.Item("KazeiUriage1RateKbn")) Then
            .Item("KazeiUriage1Rate") = NDec(row5_2.Item("Fhyo5_2Kingaku7DWariai"))
          End If
          If Not NBool(.Item("KazeiUriage2RateKbn")) Then
            .Item("KazeiUriage2Rate") = NDec(row5_2.Item("Fhyo5_2Kingaku8DWariai"))
          End If
          If Not NBool(.Item("KazeiUriage3RateKbn")) Then
            .Item("KazeiUriage3Rate") = NDec(row5_2.Item("Fhyo5_2Kingaku9DWariai"))
          End If
          If Not NBool(.Item("KazeiUriage4RateKbn")) Then
            .Item("KazeiUriage4Rate") = NDec(row5_2.Item("Fhyo5_2Kingaku10DWariai"))
          End If
          If Not NBool(.Item("KazeiUriage5RateKbn")) Then
            .Item("KazeiUriage5Rate") = NDec(row5_2.Item("Fhyo5_2Kingaku11DWariai"))
          End If

        End If

        If Not NBool(.Item("KazeiHyojun3PKingakuKbn")) Then
          ' The taxable base per rate is truncated to thousands. Example: 12,345,678 becomes
          ' 12,345.
          .Item("KazeiHyojun3PKingaku") = Math.RoundDown((NDec(row4.Item("Fhyo4Kingaku1A")) / 1000), 0)
        End If

        If Not NBool(.Item("KazeiHyojun4PKingakuKbn")) Then
          .Item("KazeiHyojun4PKingaku") = Math.RoundDown((NDec(row4.Item("Fhyo4Kingaku1B")) / 1000), 0)
        End If

        If Not NBool(.Item("KazeiHyojun6_3PKingakuKbn")) Then
          .Item("KazeiHyojun6_3PKingaku") = Math.RoundDown((NDec(row4.Item("Fhyo4Kingaku1C")) / 1000), 0)
        End If

        ' Consumption tax per rate is copied without rounding, unlike the taxable base above,
        ' which is cut to thousands.
        If Not NBool(.Item("Shohizei3PKingakuKbn")) Then
          .Item("Shohizei3PKingaku") = NDec(row4.Item("Fhyo4Kingaku2A"))
        End If

        If Not NBool(.Item("Shohizei4PKingakuKbn")) Then
          .Item("Shohizei4PKingaku") = NDec(row4.Item("Fhyo4Kingaku2B"))
        End If

        If Not NBool(.Item("Shohizei6_3PKingakuKbn")) Then
          .Item("Shohizei6_3PKingaku") = NDec(row4.Item("Fhyo4Kingaku2C"))
        End If

        If Not NBool(.Item("ChihoShohizei4PKingakuKbn")) Then
          ' Local tax per rate is schedule column 12 minus column 11.
          .Item("ChihoShohizei4PKingaku") = NDec(row4.Item("Fhyo4Kingaku12B")) - NDec(row4.Item("Fhyo4Kingaku11B"))
        End If

        If Not NBool(.Item("ChihoShohizei6_3PKingakuKbn")) Then
          .Item("ChihoShohizei6_3PKingaku") = NDec(row4.Item("Fhyo4Kingaku12C")) - NDec(row4.Item("Fhyo4Kingaku11C"))
        End If

        ' con is read after the copies above, so it includes any local-tax amount fixed by hand.
        Dim con As Decimal = NDec(.Item("ChihoShohizei4PKingaku")) + NDec(.Item("ChihoShohizei6_3PKingaku"))

        ' For kinds 2 and 4, a combined local tax of zero or less zeroes both rates, but a rate
        ' fixed by hand keeps its value.
        If (NStr(.Item("ShinkokushoKbn")) = "2" Or NStr(.Item("ShinkokushoKbn")) = "4") And con <= 0 Then
          If Not NBool(.Item("ChihoShohizei4PKingakuKbn")) Then
            .Item("ChihoShohizei4PKingaku") = 0
          End If
          If Not NBool(.Item("ChihoShohizei6_3PKingakuKbn")) Then
            .Item("ChihoShohizei6_3PKingaku") = 0
          End If
        End If


      Else

        '様式区分が「旧様式」以外の時
        If NBool(moto.Item("HojinKojinKbn")) Then
          If ds.Tables.Contains("T_ShzV272KazeiUriage") Then
            row2 = ds.Tables("T_ShzV272KazeiUriage").Rows(0)
            If Not NBool(.Item("KaniKingaku1Kbn")) Then
              .Item("KaniKingaku1") = NDec(row2.Item("KazeiUriageKingaku17"))
            End If
            If Not NBool(.Item("KaniKingaku15Kbn")) Then
              .Item("KaniKingaku15") = NDec(row2.Item("KazeiUriageKingaku17"))
            End If
          End If
        End If
        '事業区分が「1.単一事業」の時
        If NBool(moto.Item("JigyobunruiKbn")) Then
          If Not NBool(.Item("KazeiUriage1KingakuKbn")) Then '課税売上額1千円
            .Item("KazeiUriage1Kingaku") = Math.ToHalfAjust(NDec(row5.Item("Fhyo5KazeiUriage7")) / 1000, 0)
            ' Under the newer format, negative category amounts are clamped to 0. The old-format
            ' copy above keeps the sign.
            If NDec(.Item("KazeiUriage1Kingaku")) < 0 Then
              .Item("KazeiUriage1Kingaku") = 0
            End If
          End If
          If Not NBool(.Item("KazeiUriage2KingakuKbn")) Then '課税売上額1千円
            .Item("KazeiUriage2Kingaku") = Math.ToHalfAjust(NDec(row5.Item("Fhyo5KazeiUriage8")) / 1000, 0)
            If NDec(.Item("KazeiUriage2Kingaku")) < 0 Then
              .Item("KazeiUriage2Kingaku") = 0
            End If
          End If
          If Not NBool(.Item("KazeiUriage3KingakuKbn")) Then '課税売上額1千円
            .Item("KazeiUriage3Kingaku") = Math.ToHalfAjust(NDec(row5.Item("Fhyo5KazeiUriage9")) / 1000, 0)
            If NDec(.Item("KazeiUriage3Kingaku")) < 0 Then
              .Item("KazeiUriage3Kingaku") = 0
            End If
          End If
          If Not NBool(.Item("KazeiUriage4KingakuKbn")) Then '課税売上額1千円
            .Item("KazeiUriage4Kingaku") = Math.ToHalfAjust(NDec(row5.Item("Fhyo5KazeiUriage10")) / 1000, 0)
            If NDec(.Item("KazeiUriage4Kingaku")) < 0 Then
              .Item("KazeiUriage4Kingaku") = 0
            End If
          End If
          If Not NBool(.Item("KazeiUriage5KingakuKbn")) Then '課税売上額1千円
            .Item("KazeiUriage5Kingaku") = Math.ToHalfAjust(NDec(row5.Item("Fhyo5KazeiUriage11")) / 1000, 0)
            If NDec(.Item("KazeiUriage5Kingaku")) < 0 Then
              .Item("KazeiUriage5Kingaku") = 0
            End If
          End If
          ' The newer-format total is rounded and clamped the same way as each category. For
          ' several businesses it is recomputed below.
          If Not NBool(.Item("KazeiUriagekeiKbn")) Then '課税売上額1千円
            .Item("KazeiUriagekei") = Math.ToHalfAjust(NDec(row5.Item("Fhyo5KazeiUriage6")) / 1000, 0)
            If NDec(.Item("KazeiUriagekei")) < 0 Then
              .Item("KazeiUriagekei") = 0
            End If
          End If
          ' Newer-format shares for a single business come straight from schedule 5, without
          ' rounding or a 0 to 100 clamp.
          If Not NBool(.Item("KazeiUriage1RateKbn")) Then
            .Item("KazeiUriage1Rate") = NDec(row5.Item("Fhyo5UriageRate7"))
          End If
          If Not NBool(.Item("KazeiUriage2RateKbn")) Then
            .Item("KazeiUriage2Rate") = NDec(row5.Item("Fhyo5UriageRate8"))
          End If
          If Not NBool(.Item("KazeiUriage3RateKbn")) Then
            .Item("KazeiUriage3Rate") = NDec(row5.Item("Fhyo5UriageRate9"))
          End If
          If Not NBool(.Item("KazeiUriage4RateKbn")) Then
            .Item("KazeiUriage4Rate") = NDec(row5.Item("Fhyo5UriageRate10"))
          End If
          If Not NBool(.Item("KazeiUriage5RateKbn")) Then
            .Item("KazeiUriage5Rate") = NDec(row5.Item("Fhyo5UriageRate11"))
          End If

        End If
      End If

      ' For several businesses, under either format, the total and shares are derived here from
      ' the category amounts already in the row. For a single business they keep the schedule
      ' figures copied above.
      If Not NBool(moto.Item("JigyobunruiKbn")) Then
        '課税売上額計
        If Not NBool(.Item("KazeiUriagekeiKbn")) Then '課税売上額1千円
          ' The total counts a negative category amount as zero. Example: 500, −20 and 300 give
          ' 800.
          .Item("KazeiUriagekei") = NDec(IIf(NDec(.Item("KazeiUriage1Kingaku")) < 0, 0D, .Item("KazeiUriage1Kingaku"))) + _
                                    NDec(IIf(NDec(.Item("KazeiUriage2Kingaku")) < 0, 0D, .Item("KazeiUriage2Kingaku"))) + _
                                    NDec(IIf(NDec(.Item("KazeiUriage3Kingaku")) < 0, 0D, .Item("KazeiUriage3Kingaku"))) + _
                                    NDec(IIf(NDec(.Item("KazeiUriage4Kingaku")) < 0, 0D, .Item("KazeiUriage4Kingaku"))) + _
                                    NDec(IIf(NDec(.Item("KazeiUriage5Kingaku")) < 0, 0D, .Item("KazeiUriage5Kingaku")))
        End If

        ' Shares need a total of at least 1 (thousand yen), so a zero total never divides.
        ' Otherwise every share not fixed by hand becomes 0.
        If NDec(.Item("KazeiUriagekei")) >= 1 Then
          If Not NBool(.Item("KazeiUriage1RateKbn")) Then
            ' The share is truncated to one decimal place. Example: 333 / 1,000 × 100 = 33.3. It
            ' is clamped to 0 to 100 because hand-fixed amounts or totals may be negative or out
            ' of proportion.
            .Item("KazeiUriage1Rate") = Math.RoundDown(NDec(.Item("KazeiUriage1Kingaku")) / NDec(.Item("KazeiUriagekei")) * 100, 1)
            If NDec(.Item("KazeiUriage1Rate")) < 0 Then
              .Item("KazeiUriage1Rate") = 0D
            ElseIf NDec(.Item("KazeiUriage1Rate")) > 100 Then
              .Item("KazeiUriage1Rate") = 100D
            End If
          End If
          ' Shares 2 to 5 repeat the share-1 rule: truncate to one decimal, then clamp to 0 to
          ' 100.
          If Not NBool(.Item("KazeiUriage2RateKbn")) Then
            .Item("KazeiUriage2Rate") = Math.RoundDown(NDec(.Item("KazeiUriage2Kingaku")) / NDec(.Item("KazeiUriagekei")) * 100, 1)
            If NDec(.Item("KazeiUriage2Rate")) < 0 Then
              .Item("KazeiUriage2Rate") = 0D
            ElseIf NDec(.Item("KazeiUriage2Rate")) > 100 Then
              .Item("KazeiUriage2Rate") = 100D
            End If
          End If
          If Not NBool(.Item("KazeiUriage3RateKbn")) Then
            .Item("KazeiUriage3Rate") = Math.RoundDown(NDec(.Item("KazeiUriage3Kingaku")) / NDec(.Item("KazeiUriagekei")) * 100, 1)
            If NDec(.Item("KazeiUriage3Rate")) < 0 Then
              .Item("KazeiUriage3Rate") = 0D
            ElseIf NDec(.Item("KazeiUriage3Rate")) > 100 Then
              .Item("KazeiUriage3Rate") = 100D
            End If
          End If
          If Not NBool(.Item("KazeiUriage4RateKbn")) Then
            .Item("KazeiUriage4Rate") = Math.RoundDown(NDec(.Item("KazeiUriage4Kingaku")) / NDec(.Item("KazeiUriagekei")) * 100, 1)
            If NDec(.Item("KazeiUriage4Rate")) < 0 Then
              .Item("KazeiUriage4Rate") = 0D
            ElseIf NDec(.Item("KazeiUriage4Rate")) > 100 Then
              .Item("KazeiUriage4Rate") = 100D
            End If
          End If
          If Not NBool(.Item("KazeiUriage5RateKbn")) Then
            .Item("KazeiUriage5Rate") = Math.RoundDown(NDec(.Item("KazeiUriage5Kingaku")) / NDec(.Item("KazeiUriagekei")) * 100, 1)
            If NDec(.Item("KazeiUriage5Rate")) < 0 Then
              .Item("KazeiUriage5Rate") = 0D
            ElseIf NDec(.Item("KazeiUriage5Rate")) > 100 Then
              .Item("KazeiUriage5Rate") = 100D
            End If
          End If
        Else
          If Not NBool(.Item("KazeiUriage1RateKbn")) Then
            .Item("KazeiUriage1Rate") = 0D
          End If
          If Not NBool(.Item("KazeiUriage2RateKbn")) Then
            .Item("KazeiUriage2Rate") = 0D
          End If
          If Not NBool(.Item("KazeiUriage3RateKbn")) Then
            .Item("KazeiUriage3Rate") = 0D
          End If
          If Not NBool(.Item("KazeiUriage4RateKbn")) Then
            .Item("KazeiUriage4Rate") = 0D
          End If
          If Not NBool(.Item("KazeiUriage5RateKbn")) Then
            .Item("KazeiUriage5Rate") = 0D
          End If
        End If

      End If
      .Item("KaniKingaku1") = Math.RoundDown(NDec(.Item("KaniKingaku1")), -3)

      If NStr(rowBase.Item("FuhyoYoshikiKbn")) <> "1" Then
        If Not NBool(.Item("KaniKingaku2Kbn")) Then
          .Item("KaniKingaku2") = Math.RoundDown(NDec(.Item("KaniKingaku1")) * 6.3D / 100, 0)
        End If

        If Not NBool(.Item("KaniKingaku3Kbn")) Then
          .Item("KaniKingaku3") = NDec(row5.Item("Fhyo5Kingaku2"))
        End If

        If Not NBool(.Item("KaniKingaku4Kbn")) Then
          ' A single business takes the calculated figure Fhyo5Sanshutsu30. Several businesses
          ' take Fhyo5Kingaku5.
          If NBool(moto.Item("JigyobunruiKbn")) Then
            .Item("KaniKingaku4") = NDec(row5.Item("Fhyo5Sanshutsu30"))
          Else
            .Item("KaniKingaku4") = NDec(row5.Item("Fhyo5Kingaku5"))
          End If
        End If

        If Not NBool(.Item("KaniKingaku5Kbn")) Then
          .Item("KaniKingaku5") = NDec(row5.Item("Fhyo5Kingaku3"))
        End If
      End If

      .Item("KaniKingaku7") = NDec(.Item("KaniKingaku4")) + NDec(.Item("KaniKingaku5")) + NDec(.Item("KaniKingaku6"))

      If (NDec(.Item("KaniKingaku2")) + NDec(.Item("KaniKingaku3")) - NDec(.Item("KaniKingaku7"))) < 0 Then
        .Item("KaniKingaku8") = NDec(.Item("KaniKingaku7")) - NDec(.Item("KaniKingaku2")) - NDec(.Item("KaniKingaku3"))
        .Item("KaniKingaku9") = 0D
      Else
        .Item("KaniKingaku8") = 0D
        .Item("KaniKingaku9") = Math.RoundDown(NDec(.Item("KaniKingaku2")) + NDec(.Item("KaniKingaku3")) - NDec(.Item("KaniKingaku7")), -2)
      End If

      If NStr(.Item("shinkokushokbn")) = "2" Or NStr(.Item("shinkokushokbn")) = "4" Then
        .Item("KaniKingaku8") = 0D
      End If

      .Item("KaniKingaku10") = Math.RoundDown(NDec(.Item("KaniKingaku10")), -2)
      If NStr(.Item("ShinkokushoKbn")) = "2" Or NStr(.Item("ShinkokushoKbn")) = "4" Then
        .Item("KaniKingaku10") = 0D
      End If

      If NDec(.Item("KaniKingaku9")) - NDec(.Item("KaniKingaku10")) >= 0 Then
        .Item("KaniKingaku11") = Math.RoundDown(NDec(.Item("KaniKingaku9")) - NDec(.Item("KaniKingaku10")), -2)
        .Item("KaniKingaku12") = 0D
      Else
        .Item("KaniKingaku11") = 0D
        .Item("KaniKingaku12") = Math.RoundDown(NDec(.Item("KaniKingaku10")) - NDec(.Item("KaniKingaku9")), -2)
      End If

      If NStr(.Item("shinkokushokbn")) = "2" Or NStr(.Item("shinkokushokbn")) = "4" Then
        .Item("KaniKingaku12") = 0D
      End If

      .Item("KaniKingaku14") = Math.RoundDown(NDec(.Item("KaniKingaku8")) * (-1) + NDec(.Item("KaniKingaku11")) - NDec(.Item("KaniKingaku12")) - NDec(.Item("KaniKingaku13")), -2)

      If NStr(.Item("ShinkokushoKbn")) = "1" Or NStr(.Item("ShinkokushoKbn")) = "2" Then
        .Item("KaniKingaku13") = 0D
        .Item("KaniKingaku14") = 0D
      End If
      If NStr(.Item("ShinkokushoKbn")) = "4" Then
        If NDec(.Item("KaniKingaku14")) < 0 Then
          .Item("KaniKingaku14") = 0D
        End If
      End If

      If NStr(rowBase.Item("FuhyoYoshikiKbn")) <> "1" Then
        If Not NBool(.Item("KaniKingaku17Kbn")) And Not NBool(.Item("KaniKingaku18Kbn")) Then
          .Item("KaniKingaku17") = NDec(.Item("KaniKingaku8"))
          .Item("KaniKingaku18") = NDec(.Item("KaniKingaku9"))
        Else
          If Not NBool(.Item("KaniKingaku17Kbn")) Then
            .Item("KaniKingaku17") = 0D
          End If
          If Not NBool(.Item("KaniKingaku18Kbn")) Then
            .Item("KaniKingaku18") = 0D
          End If
        End If

        .Item("KaniKingaku19") = Math.RoundDown(NDec(.Item("KaniKingaku17")) * 17 / 63, 0)
        .Item("KaniKingaku20") = Math.RoundDown(NDec(.Item("KaniKingaku18")) * 17 / 63, -2)
      End If
      ' Kinds 2 and 4 clear 17 and 19 under both formats, after 19 and 20 have already been
      ' derived from them.
      If NStr(.Item("ShinkokushoKbn")) = "2" Or NStr(.Item("ShinkokushoKbn")) = "4" Then
        .Item("KaniKingaku17") = 0D
        .Item("KaniKingaku19") = 0D
      End If

      .Item("KaniKingaku18") = Math.RoundDown(NDec(.Item("KaniKingaku18")), -2)

      .Item("KaniKingaku21") = Math.RoundDown(NDec(.Item("KaniKingaku21")), -2)

      If NStr(.Item("ShinkokushoKbn")) = "2" Or NStr(.Item("ShinkokushoKbn")) = "4" Then
        .Item("KaniKingaku21") = 0D
      End If

      If NDec(.Item("KaniKingaku20")) - NDec(.Item("KaniKingaku21")) >= 0 Then
        .Item("KaniKingaku22") = Math.RoundDown(NDec(.Item("KaniKingaku20")) - NDec(.Item("KaniKingaku21")), -2)
        .Item("KaniKingaku23") = 0D
      Else
        .Item("KaniKingaku22") = 0D
        .Item("KaniKingaku23") = Math.RoundDown((NDec(.Item("KaniKingaku20")) - NDec(.Item("KaniKingaku21"))) * -1, -2)
      End If

      If NStr(.Item("ShinkokushoKbn")) = "2" Or NStr(.Item("ShinkokushoKbn")) = "4" Then
        .Item("KaniKingaku23") = 0D
      End If
      .Item("KaniKingaku25") = Math.RoundDown((NDec(.Item("KaniKingaku19")) * -1) + NDec(.Item("KaniKingaku22")) - NDec(.Item("KaniKingaku23")) - NDec(.Item("KaniKingaku24")), -2)

      If NStr(.Item("ShinkokushoKbn")) = "1" Or NStr(.Item("ShinkokushoKbn")) = "2" Then
        .Item("KaniKingaku24") = 0D
        .Item("KaniKingaku25") = 0D
      End If

      If NStr(.Item("ShinkokushoKbn")) = "4" Then
        If NDec(.Item("KaniKingaku25")) < 0 Then
          .Item("KaniKingaku25") = 0D
        End If
      End If

      If NStr(.Item("ShinkokushoKbn")) = "1" Or NStr(.Item("ShinkokushoKbn")) = "2" Then
        ' For kinds 1 and 2, the total is (11 + 22) − (8 + 12 + 19 + 23). Example: 277,700 +
        ' 74,900 with no deductions gives 352,600.
        .Item("KaniKingaku26") = NDec(.Item("KaniKingaku11")) + NDec(.Item("KaniKingaku22")) - (NDec(.Item("KaniKingaku8")) + NDec(.Item("KaniKingaku12")) + NDec(.Item("KaniKingaku19")) + NDec(.Item("KaniKingaku23")))
      Else
        If NStr(.Item("ShinkokushoKbn")) = "3" Or NStr(.Item("ShinkokushoKbn")) = "4" Then
          .Item("KaniKingaku26") = NDec(.Item("KaniKingaku14")) + NDec(.Item("KaniKingaku25"))
        End If
      End If

      ' For kinds 2 and 4, a negative total is floored at 0. Kinds 1 and 3 may stay negative.
      If (NStr(.Item("ShinkokushoKbn")) = "2" Or NStr(.Item("ShinkokushoKbn")) = "4") And NDec(.Item("KaniKingaku26")) < 0 Then
        .Item("KaniKingaku26") = 0D
      End If

      If NStr(rowBase.Item("FuhyoYoshikiKbn")) <> "1" Then
        ' Under the newer format, only the 6.3% rate carries amounts. The 3% and 4% fields not
        ' fixed by hand are zeroed.
        If Not NBool(.Item("KazeiHyojun3PKingakuKbn")) Then
          .Item("KazeiHyojun3PKingaku") = 0D
        End If
        If Not NBool(.Item("KazeiHyojun4PKingakuKbn")) Then
          .Item("KazeiHyojun4PKingaku") = 0D
        End If
        If Not NBool(.Item("KazeiHyojun6_3PKingakuKbn")) Then
          .Item("KazeiHyojun6_3PKingaku") = Math.RoundDown(NDec(.Item("kaniKingaku1")) / 1000, 0)
        End If
        If Not NBool(.Item("Shohizei3PKingakuKbn")) Then
          .Item("Shohizei3PKingaku") = 0D
        End If
        If Not NBool(.Item("Shohizei4PKingakuKbn")) Then
          .Item("Shohizei4PKingaku") = 0D
        End If
        If Not NBool(.Item("Shohizei6_3PKingakuKbn")) Then
          .Item("Shohizei6_3PKingaku") = NDec(.Item("kaniKingaku2"))
        End If

        If Not NBool(.Item("ChihoShohizei4PKingakuKbn")) Then
          .Item("ChihoShohizei4PKingaku") = 0D
        End If
        If Not NBool(.Item("ChihoShohizei6_3PKingakuKbn")) Then
          .Item("ChihoShohizei6_3PKingaku") = NDec(.Item("kaniKingaku18")) - NDec(.Item("kaniKingaku17"))
        End If


        ' After the subtraction, kinds 2 and 4 floor a zero or negative local tax at 0 unless it
        ' was fixed by hand.
        If (NStr(.Item("ShinkokushoKbn")) = "2" Or NStr(.Item("ShinkokushoKbn")) = "4") And NDec(.Item("ChihoShohizei6_3PKingaku")) <= 0 Then
          If Not NBool(.Item("ChihoShohizei6_3PKingakuKbn")) Then
            .Item("ChihoShohizei6_3PKingaku") = 0D
          End If
        End If
      End If
    End With

    Dim dr1 As DataRow
    Const KAketa As Decimal = 99999999999999D
    Dim Kmaxvalue, Kminvalue As Decimal
    ' Every amount in the row is first held within ±99,999,999,999,999 (14 digits). The narrower
    ' limits below then apply to the row read back from the returned set.
    ds = DatasetLimitCheck(ds, "T_Shz8perShinkokushoKani", KAketa, KAketa * -1)

    dr1 = ds.Tables("T_Shz8perShinkokushoKani").Rows(0)

    ' Per-category amounts are in thousands and are held within 11 digits.
    Kmaxvalue = 99999999999D
    Kminvalue = 99999999999D * -1

    ' Each category amount goes through LimitCheck on its own, and the result is written back. The
    ' total is not recomputed from the limited amounts.
    dr1("KazeiUriage1Kingaku") = LimitCheck(dr1("KazeiUriage1Kingaku"), Kmaxvalue, Kminvalue)
    dr1("KazeiUriage2Kingaku") = LimitCheck(dr1("KazeiUriage2Kingaku"), Kmaxvalue, Kminvalue)
    dr1("KazeiUriage3Kingaku") = LimitCheck(dr1("KazeiUriage3Kingaku"), Kmaxvalue, Kminvalue)
    dr1("KazeiUriage4Kingaku") = LimitCheck(dr1("KazeiUriage4Kingaku"), Kmaxvalue, Kminvalue)
    dr1("KazeiUriage5Kingaku") = LimitCheck(dr1("KazeiUriage5Kingaku"), Kmaxvalue, Kminvalue)
    dr1("KazeiUriagekei") = LimitCheck(dr1("KazeiUriagekei"), Kmaxvalue, Kminvalue)

    ' Shares are held within ±999.9, matching one decimal place.
    Kmaxvalue = 999.9D
    Kminvalue = 999.9D * -1

    ' Shares derived for several businesses already lie within 0 to 100. This limit matters only
    ' for shares copied from schedules or fixed by hand.
    dr1("KazeiUriage1Rate") = LimitCheck(dr1("KazeiUriage1Rate"), Kmaxvalue, Kminvalue)
    dr1("KazeiUriage2Rate") = LimitCheck(dr1("KazeiUriage2Rate"), Kmaxvalue, Kminvalue)
    dr1("KazeiUriage3Rate") = LimitCheck(dr1("KazeiUriage3Rate"), Kmaxvalue, Kminvalue)
    dr1("KazeiUriage4Rate") = LimitCheck(dr1("KazeiUriage4Rate"), Kmaxvalue, Kminvalue)
    dr1("KazeiUriage5Rate") = LimitCheck(dr1("KazeiUriage5Rate"), Kmaxvalue, Kminvalue)

    ' The set returned is the one DatasetLimitCheck gave back, holding the row filled above.
    Return ds

  End Function
#End Region

#End Region
#End Region

End Class
