' Converts consumption-tax detail data between pairs of typed DataSet tables held in dataResultDs.
' Sales data moves between the Shz8perKazeiUriage and ShzV272KazeiUriage tables, and purchase data
' between the Shz8perKazeiShiire and ShzV272KazeiShiire tables, in both directions; two amounts
' are also copied one way from ShzV272ShinkokushoIppan into ShzV272TokuKazeiShiire. Each of the
' four two-way converters reads row 0 of its source table and fills a detached new row of the
' target table by copying, summing or nulling columns. It then stamps the caller's user ID,
' removes the target's first row and appends the new one. The two directions are not exact
' inverses, because columns are summed, nulled or shifted to other numbers on the way, so a round
' trip can move amounts between columns.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzOutputStyleConvertLogic
    Inherits BusinessLogicBase

#Region " 選択された様式Data区分"


#Region " 課税売上(2-7→4-8)"
    ''' <summary>課税売上(2-7→4-8)</summary>
    ''' <remarks>内訳区分（8%課税売上→8%課税売上内訳書）をコピーする</remarks>
    Private Sub SetV272KazeiUriageDataFrom8PerKazeiUriage(ByVal usercontext As UserContextData)
        ' Builds the V272 sales row from the 8% sales row. Only row 0 of T_Shz8perKazeiUriage is
        ' read; if that table is empty, the indexer throws before anything is changed.
        Dim shz8PerDataRow As Shz8perKazeiUriageData.T_Shz8perKazeiUriageRow
        Dim shzV272DataRow As ShzV272KazeiUriageData.T_ShzV272KazeiUriageRow
        shz8PerDataRow = dataResultDs.Shz8perKazeiUriage.T_Shz8perKazeiUriage(0)
        ' NewT_ShzV272KazeiUriageRow gives a row with the table's schema that sits outside the
        ' table until the Add at the end, so columns not assigned below keep their column
        ' defaults. The old first row is removed before this row is added: if the target were
        ' empty and the order were reversed, RemoveAt(0) would delete the new row itself. Only one
        ' row is removed, so if the table held several rows, the new row is appended after the
        ' rest.
        shzV272DataRow = dataResultDs.ShzV272KazeiUriage.T_ShzV272KazeiUriage.NewT_ShzV272KazeiUriageRow

        ' The With block targets the source, so every dotted name on the right side is read from
        ' the 8% row, and the left side writes the new V272 row.
        With shz8PerDataRow
            ' The two ID columns are copied unchanged, so the replacement row refers to the same
            ' record as its source.
            shzV272DataRow.NJimushoID = .NJimushoID
            shzV272DataRow.NNaibuID = .NNaibuID

            '課税売上額(内,特)		①
            shzV272DataRow.NKazeiUriageKingaku1 = .KazeiUriageKingaku2 + .KazeiUriageKingaku3C
            '     "                    ①区分
            shzV272DataRow.NKazeiUriageKingaku1Kbn = .NKazeiUriageKingaku1Kbn
            '課税売上額(内,特,軽減税率) ②
            shzV272DataRow.NKazeiUriageKingaku2 = .NKazeiUriageKingaku2
            '     "                       ②区分
            shzV272DataRow.NKazeiUriageKingaku2Kbn = .NKazeiUriageKingaku2Kbn
            'ver5.0 4月1日新税率反映
            '課税売上額(内,特,7.8%課税分)   ③   
            shzV272DataRow.SetKazeiUriageKingaku3Null()
            '     "                        　③区分
            '課税売上額(内,特,6.24%課税分)  ④
            shzV272DataRow.SetKazeiUriageKingaku4Null()
            '    "                        　④区分
            shzV272DataRow.NKazeiUriageKingaku4Kbn = .NKazeiUriageKingaku1Kbn
            '課税売上額(内,7.8%課税分)		⑤
            Call shzV272DataRow.SetKazeiUriageKingaku5Null()
            '     "                    ⑤区分
            shzV272DataRow.NKazeiUriageKingaku5Kbn = .NKazeiUriageKingaku2Kbn
            '課税売上額(内,6.24%課税分)		⑥
            Call shzV272DataRow.SetKazeiUriageKingaku6Null()
            '     "                    ⑥区分
            '課税売上額(内,̶軽 減 譲 渡      ⑦
            shzV272DataRow.NKazeiUriageKingaku7 = .KazeiUriageKingaku5 + .KazeiUriageKingaku6C
            '          "                                                  ⑦区分
            shzV272DataRow.NKazeiUriageKingaku7Kbn = .NKazeiUriageKingaku4Kbn
            '課税売上額(内,5%課税分)	       ⑧
            shzV272DataRow.NKazeiUriageKingaku8 = .NKazeiUriageKingaku5
            '      "                			 ⑧区分
            shzV272DataRow.NKazeiUriageKingaku8Kbn = .NKazeiUriageKingaku5Kbn
            '課税売上額(内,3%課税分)			⑨
            Call shzV272DataRow.SetKazeiUriageKingaku9Null()
            '      "									            ⑨区分
            '主たる取引    (1)  別表四通表の①から		⑩	
            shzV272DataRow.NKazeiUriageShotokuName = .NKazeiUriageShotokuName
            ' As with ①, ⑦ and ⑬, one V272 field sums two 8% columns while the next field copies
            ' the first of them alone. For example, Kingaku8 = 5,000 and Kingaku9C = 300 give ⑩ =
            ' 5,300, and ⑪ = 5,000.
            shzV272DataRow.NKazeiUriageKingaku10 = .KazeiUriageKingaku8 + .KazeiUriageKingaku9C
            '　"　の区分を記載  (2) 課税売上額(小計,計)	⑪
            shzV272DataRow.NKazeiUriageKingaku11 = .NKazeiUriageKingaku8
            '　　　　     	  (3)貸倒れ額		⑫
            Call shzV272DataRow.SetKazeiUriageKingaku12Null()
            '　　　　      	  (4)課税売上額(税抜き)⑬
            shzV272DataRow.NKazeiUriageKingaku13 = .KazeiUriageKingaku11 + .KazeiUriageKingaku12C
            '　　　　　		    (5)返品等特定売上げ  ⑭
            shzV272DataRow.NKazeiUriageKingaku14 = .NKazeiUriageKingaku11
            '　　　　      	  (1) 課税売上額（税込み）	⑮
            Call shzV272DataRow.SetKazeiUriageKingaku15Null()
            '     "　の区分を記載 (2)売上対価の返還等	⑯
            Call shzV272DataRow.SetKazeiUriageKingaku16Null()
            '　  　　　　    (3)売上高		⑯－1
            shzV272DataRow.NKazeiUriageKariuke = .NKazeiUriageKariuke15
            '　　　　　　              ⑯－2
            Call shzV272DataRow.SetKazeiUriage16ZeikomiNull()
            '　　　　      	  (4)課税売上額(差引き)	⑰
            Call shzV272DataRow.SetKazeiUriageKingaku17Null()

            '最終更新者ユーザID
            shzV272DataRow.NLastUpdateUserID = usercontext.User.UserID

        End With

        '8%課税売上内訳書Table の最初のRowをRemoveする
        If dataResultDs.ShzV272KazeiUriage.T_ShzV272KazeiUriage.Rows.Count > 0 Then dataResultDs.ShzV272KazeiUriage.T_ShzV272KazeiUriage.Rows.RemoveAt(0)

        'TypedDataSetに書いた値を追加する
        dataResultDs.ShzV272KazeiUriage.T_ShzV272KazeiUriage.AddT_ShzV272KazeiUriageRow(shzV272DataRow)

    End Sub
#End Region

#Region " 8%課税売上内訳書(4-8→2-7)"
    ''' <summary>8%課税売上内訳書(4-8→2-7)</summary>
    ''' <remarks>内訳区分（8%課税売上内訳書→8%課税売上）をコピーする</remarks>
    Private Sub Set8PerKazeiUriageDataFromV272KazeiUriage(ByVal usercontext As UserContextData)
        ' Reverse of the sales conversion: builds an 8% sales row from row 0 of
        ' T_ShzV272KazeiUriage, which must exist, and replaces the first row of
        ' T_Shz8perKazeiUriage with it in the same remove-then-add order.
        Dim shzV272DataRow As ShzV272KazeiUriageData.T_ShzV272KazeiUriageRow
        Dim shz8PerDataRow As Shz8perKazeiUriageData.T_Shz8perKazeiUriageRow
        shzV272DataRow = dataResultDs.ShzV272KazeiUriage.T_ShzV272KazeiUriage(0)
        ' The new 8% row stays detached until the final Add, so the 8% table can still be read
        ' while the row is being filled.
        shz8PerDataRow = dataResultDs.Shz8perKazeiUriage.T_Shz8perKazeiUriage.NewT_Shz8perKazeiUriageRow

        With shzV272DataRow
            shz8PerDataRow.NJimushoID = .NJimushoID
            shz8PerDataRow.NNaibuID = .NNaibuID
            ' NKazeiUriageZeiTekiyoKbn is always written as the constant "1"; no V272 column feeds
            ' it.
            shz8PerDataRow.NKazeiUriageZeiTekiyoKbn = "1"

            '課税売上額(内,特)		①
            shz8PerDataRow.NKazeiUriageKingaku1 = .KazeiUriageKingaku1 + .KazeiUriageKingaku4
            '   "				①区分
            shz8PerDataRow.NKazeiUriageKingaku1Kbn = .KazeiUriageKingaku1Kbn Or .KazeiUriageKingaku4Kbn
            '課税売上額(内,特,軽減税率) ②
            shz8PerDataRow.NKazeiUriageKingaku2 = .KazeiUriageKingaku2 + .KazeiUriageKingaku5
            '   "				②区分
            shz8PerDataRow.NKazeiUriageKingaku2Kbn = .KazeiUriageKingaku2Kbn Or .KazeiUriageKingaku5Kbn
            '課税売上額(内,特,7.8%課税分)   ③
            Call shz8PerDataRow.SetKazeiUriageKingaku3Null()
            ' The plain and B parts of ③, including the B flag, are cleared, so only the C part
            ' below carries an amount and a flag.
            Call shz8PerDataRow.SetKazeiUriageKingaku3BNull()
            Call shz8PerDataRow.SetKazeiUriageKingaku3BKbnNull()
            ' ③C collects the V272 ③ and ⑥ amounts, e.g. 700 + 80 = 780. Lines ① and ② above fold
            ' ④ into ① and ⑤ into ② the same way.
            shz8PerDataRow.NKazeiUriageKingaku3C = .KazeiUriageKingaku3 + .KazeiUriageKingaku6
            ' The ③C flag is True when any of the V272 flags for ①, ②, ④ or ⑤ is set. For example,
            ' if only ④ is flagged, the result is still True; VB's Or evaluates all four operands.
            shz8PerDataRow.KazeiUriageKingaku3CKbn = ( _
                    .KazeiUriageKingaku1Kbn Or _
                    .KazeiUriageKingaku2Kbn Or _
                    .KazeiUriageKingaku4Kbn Or _
                    .KazeiUriageKingaku5Kbn _
                    )
            '課税売上額(内,̶軽 減 譲 渡        ⑦
            shz8PerDataRow.NKazeiUriageKingaku4 = .NKazeiUriageKingaku7
            '            "                        ⑦区分	
            shz8PerDataRow.NKazeiUriageKingaku4Kbn = .NKazeiUriageKingaku7Kbn
            '課税売上額(内,̶軽 減 譲 渡　        ⑧
            shz8PerDataRow.NKazeiUriageKingaku5 = .NKazeiUriageKingaku8
            '            "                　        ⑧区分
            shz8PerDataRow.NKazeiUriageKingaku5Kbn = .NKazeiUriageKingaku8Kbn
            '課税売上額(内,̶軽 減 譲 渡)		⑨
            Call shz8PerDataRow.SetKazeiUriageKingaku6Null()
            ' Same pattern as ③: the plain and B parts of ⑥ are cleared and the amount goes only
            ' into 6C.
            Call shz8PerDataRow.SetKazeiUriageKingaku6BNull()
            Call shz8PerDataRow.SetKazeiUriageKingaku6BKbnNull()
            shz8PerDataRow.NKazeiUriageKingaku6C = .NKazeiUriageKingaku9
            ' Unlike the ③C flag, the ⑥C flag is not derived from the source and is always False.
            shz8PerDataRow.KazeiUriageKingaku6CKbn = False
            '主たる取引    (1)  別表四通表の①から	⑩
            shz8PerDataRow.NKazeiUriageShotokuName = .NKazeiUriageShotokuName
            ' The numbers shift between the forms: V272 ⑩ lands in the 8% column 7 and ⑪ in column
            ' 8. The forward method filled V272 ⑩ from 8% columns 8 and 9C, so a round trip does
            ' not put amounts back in the same columns.
            shz8PerDataRow.NKazeiUriageKingaku7 = .NKazeiUriageKingaku10
            '　"　の区分を記載  (2) 課税売上額(小計,計)	⑪
            shz8PerDataRow.NKazeiUriageKingaku8 = .NKazeiUriageKingaku11
            '　　　　     	  (3)貸倒れ額		⑫
            Call shz8PerDataRow.SetKazeiUriageKingaku9Null()
            Call shz8PerDataRow.SetKazeiUriageKingaku9BNull()
            ' ⑫ is written only to the C part, after its plain and B parts are cleared.
            shz8PerDataRow.NKazeiUriageKingaku9C = .NKazeiUriageKingaku12
            '　　　　      	  (4)課税売上額(税抜き)⑬
            shz8PerDataRow.NKazeiUriageKingaku10 = .NKazeiUriageKingaku13
            '　　　　　		    (5)返品等特定売上げ  ⑭
            shz8PerDataRow.NKazeiUriageKingaku11 = .NKazeiUriageKingaku14
            '　　　　      	  (1) 課税売上額（税込み）	⑮
            Call shz8PerDataRow.SetKazeiUriageKingaku12Null()
            Call shz8PerDataRow.SetKazeiUriageKingaku12BNull()
            ' V272 ⑮ is written only to column 12C. Everything numbered 13 and 14 is nulled,
            ' including the C part and the Kariuke and Zeikomi pair, because no V272 field maps to
            ' them.
            shz8PerDataRow.NKazeiUriageKingaku12C = .NKazeiUriageKingaku15
            Call shz8PerDataRow.SetKazeiUriageKingaku13Null()
            Call shz8PerDataRow.SetKazeiUriageKingaku13BNull()
            Call shz8PerDataRow.SetKazeiUriageKingaku13CNull()
            Call shz8PerDataRow.SetKazeiUriageKariuke14Null()
            Call shz8PerDataRow.SetKazeiUriageZeikomi14Null()
            Call shz8PerDataRow.SetKazeiUriageKingaku14Null()
            '　  　　　　    (3)売上高		⑯－1
            shz8PerDataRow.NKazeiUriageKariuke15 = .NKazeiUriageKariuke
            ' In the 15 group only Kariuke15 is filled above; the Zeikomi and Kingaku columns of
            ' 15, and column 16, are nulled.
            Call shz8PerDataRow.SetKazeiUriageZeikomi15Null()
            Call shz8PerDataRow.SetKazeiUriageKingaku15Null()
            Call shz8PerDataRow.SetKazeiUriageKingaku16Null()

            '最終更新者ユーザID
            shz8PerDataRow.NLastUpdateUserID = usercontext.User.UserID

        End With

        '8%課税売上内訳書Table の最初のRowをRemoveする
        If dataResultDs.Shz8perKazeiUriage.T_Shz8perKazeiUriage.Rows.Count > 0 Then dataResultDs.Shz8perKazeiUriage.T_Shz8perKazeiUriage.Rows.RemoveAt(0)

        'TypedDataSetに書いた値を追加する
        dataResultDs.Shz8perKazeiUriage.T_Shz8perKazeiUriage.AddT_Shz8perKazeiUriageRow(shz8PerDataRow)

    End Sub
#End Region

#Region " 8%課税仕入(2-7→4-8)"
    ''' <summary>8%課税仕入(2-7→4-8)</summary>
    ''' <remarks>内訳区分（8%課税仕入→8%課税仕入内訳書）をコピーする</remarks>
    Private Sub SetV272KazeiShiireDataFrom8PerKazeiShiire(ByVal usercontext As UserContextData)
        ' Purchase counterpart of the forward sales conversion, with the same column pattern. Row
        ' 0 of T_Shz8perKazeiShiire must exist, or the indexer throws before any table is touched.
        Dim shz8PerDataRow As Shz8perKazeiShiireData.T_Shz8perKazeiShiireRow
        Dim shzV272DataRow As ShzV272KazeiShiireData.T_ShzV272KazeiShiireRow
        shz8PerDataRow = dataResultDs.Shz8perKazeiShiire.T_Shz8perKazeiShiire(0)
        ' The new V272 purchase row is detached until it is added at the end. The first row of
        ' T_ShzV272KazeiShiire is removed before the add, so on an empty table the new row is not
        ' the one removed.
        shzV272DataRow = dataResultDs.ShzV272KazeiShiire.T_ShzV272KazeiShiire.NewT_ShzV272KazeiShiireRow

        ' Reads come from the 8% purchase row through the With block, and writes go to
        ' shzV272DataRow.
        With shz8PerDataRow
            shzV272DataRow.NJimushoID = .NJimushoID
            shzV272DataRow.NNaibuID = .NNaibuID

            '課税仕入額(内,特殊)	①
            shzV272DataRow.NKazeiShiireKingaku1 = .KazeiShiireKingaku2 + .KazeiShiireKingaku3C
            '  "			①区分
            shzV272DataRow.NKazeiShiireKingaku1Kbn = .NKazeiShiireKingaku1Kbn
            '課税仕入額(内,特殊,軽減税率)	②　　
            shzV272DataRow.NKazeiShiireKingaku2 = .NKazeiShiireKingaku2
            '　　"				②区分									
            shzV272DataRow.NKazeiShiireKingaku2Kbn = .NKazeiShiireKingaku2Kbn
            '課税仕入額(内,特殊,7.8%課税分)		③		
            Call shzV272DataRow.SetKazeiShiireKingaku3Null()
            '　　　"					     ③区分				
            '課税仕入額(内,特殊,6.24%課税分)		④		
            Call shzV272DataRow.SetKazeiShiireKingaku4Null()
            '　　　"					     ④区分
            shzV272DataRow.NKazeiShiireKingaku4Kbn = .NKazeiShiireKingaku1Kbn
            '課税仕入額(内,特殊)　　	⑤		
            Call shzV272DataRow.SetKazeiShiireKingaku5Null()
            '　"								⑤区分								
            shzV272DataRow.NKazeiShiireKingaku5Kbn = .NKazeiShiireKingaku2Kbn
            '課税仕入額(内,特殊,6.24%課税分)		⑥	
            Call shzV272DataRow.SetKazeiShiireKingaku6Null()
            '　　　"					     ⑥区分
            '課税仕入額(内,特殊)承認を受けた業を行う内国法人	⑦	
            shzV272DataRow.NKazeiShiireKingaku7 = .KazeiShiireKingaku5 + .KazeiShiireKingaku6C
            '　　　　　　"	⑦区分			↓		
            shzV272DataRow.NKazeiShiireKingaku7Kbn = .NKazeiShiireKingaku4Kbn
            '課税仕入額(内,特殊,売上に係る対価返還等)		⑧	
            shzV272DataRow.NKazeiShiireKingaku8 = .NKazeiShiireKingaku5
            '　　　　　　"	⑧区分			↓	
            shzV272DataRow.NKazeiShiireKingaku8Kbn = .NKazeiShiireKingaku5Kbn
            '課税仕入額(内,特殊,売上に係る対価返還等)		⑨		
            Call shzV272DataRow.SetKazeiShiireKingaku9Null()
            '主たる取引    (1)　(24)別表四通表の①から	⑩					
            shzV272DataRow.NKazeiShiireShotokuName = .NKazeiShiireShotokuName
            ' ⑩ is the sum of 8% columns 8 and 9C, while ⑪ copies column 8 alone; e.g. 4,000 + 150
            ' gives ⑩ = 4,150 and ⑪ = 4,000. ⑬ and ⑭ follow the same pattern with columns 11 and
            ' 12C.
            shzV272DataRow.NKazeiShiireKingaku10 = .KazeiShiireKingaku8 + .KazeiShiireKingaku9C
            '　"　の区分を記載  (3) 課税売上額(小計,計)	⑪
            shzV272DataRow.NKazeiShiireKingaku11 = .NKazeiShiireKingaku8
            '　　　　     	  (5)貸倒れ額		⑫
            Call shzV272DataRow.SetKazeiShiireKingaku12Null()
            '　　　　      	  (5)課税仕入額(税抜き)	⑬
            shzV272DataRow.NKazeiShiireKingaku13 = .KazeiShiireKingaku11 + .KazeiShiireKingaku12C
            '（６）返品等特定売上げ⑭
            shzV272DataRow.NKazeiShiireKingaku14 = .NKazeiShiireKingaku11
            '　　　　      	  (3) 課税売上額（税込み）	⑮
            Call shzV272DataRow.SetKazeiShiireKingaku15Null()
            '     "　の区分を記載 (4)売上対価の返還等	⑯
            Call shzV272DataRow.SetKazeiShiireKingaku16Null()
            '　  　　　　    (5)売上高	 ⑰－1
            shzV272DataRow.NKazeiShiireKaribarai = .NKazeiShiireKaribarai15
            '　　　　　　                   ⑰－2
            Call shzV272DataRow.SetKazeiShiire16ZeikomiNull()
            '　　　　      	  (5)課税仕入額(差引き)	⑱
            Call shzV272DataRow.SetKazeiShiireKingaku17Null()

            '最終更新者ユーザID
            shzV272DataRow.NLastUpdateUserID = usercontext.User.UserID

        End With

        '8%課税仕入内訳書Table の最初のRowをRemoveする
        If dataResultDs.ShzV272KazeiShiire.T_ShzV272KazeiShiire.Rows.Count > 0 Then dataResultDs.ShzV272KazeiShiire.T_ShzV272KazeiShiire.Rows.RemoveAt(0)

        'TypedDataSetに書いた値を追加する
        dataResultDs.ShzV272KazeiShiire.T_ShzV272KazeiShiire.AddT_ShzV272KazeiShiireRow(shzV272DataRow)

    End Sub
#End Region

#Region " 8%課税仕入内訳書(4-8→2-7)"
    ''' <summary>8%課税仕入内訳書(4-8→2-7)</summary>
    ''' <remarks>内訳区分（8%課税仕入内訳書→8%課税仕入）をコピーする</remarks>
    Private Sub Set8PerKazeiShiireDataFromV272KazeiShiire(ByVal usercontext As UserContextData)
        ' Reverse of the purchase conversion: reads row 0 of T_ShzV272KazeiShiire, which must
        ' exist, and replaces the first row of T_Shz8perKazeiShiire with the row built here.
        Dim shzV272DataRow As ShzV272KazeiShiireData.T_ShzV272KazeiShiireRow
        Dim shz8PerDataRow As Shz8perKazeiShiireData.T_Shz8perKazeiShiireRow
        shzV272DataRow = dataResultDs.ShzV272KazeiShiire.T_ShzV272KazeiShiire(0)
        ' Columns that are not assigned or nulled below keep the defaults of the 8% purchase
        ' table, because this row is new rather than a copy of the existing one.
        shz8PerDataRow = dataResultDs.Shz8perKazeiShiire.T_Shz8perKazeiShiire.NewT_Shz8perKazeiShiireRow

        With shzV272DataRow
            shz8PerDataRow.NJimushoID = .NJimushoID
            shz8PerDataRow.NNaibuID = .NNaibuID

            ' As on the sales side, NKazeiShiireZeiTekiyoKbn is fixed to "1" whatever the V272 row
            ' holds.
            shz8PerDataRow.NKazeiShiireZeiTekiyoKbn = "1"

            '課税仕入額(内,特殊)	①	
            shz8PerDataRow.NKazeiShiireKingaku1 = .KazeiShiireKingaku1 + .KazeiShiireKingaku4
            '	"	①区分					
            shz8PerDataRow.NKazeiShiireKingaku1Kbn = .KazeiShiireKingaku1Kbn Or .KazeiShiireKingaku4Kbn
            '課税仕入額(内,特殊,軽減税率 ②
            shz8PerDataRow.NKazeiShiireKingaku2 = .KazeiShiireKingaku2 + .KazeiShiireKingaku5
            '　"				②区分					
            shz8PerDataRow.NKazeiShiireKingaku2Kbn = .KazeiShiireKingaku2Kbn Or .KazeiShiireKingaku5Kbn
            '課税仕入額(内,特殊,7.8%課税分)　　③		
            Call shz8PerDataRow.SetKazeiShiireKingaku3Null()
            Call shz8PerDataRow.SetKazeiShiireKingaku3BNull()
            Call shz8PerDataRow.SetKazeiShiireKingaku3BKbnNull()
            ' ③C sums V272 ③ and ⑥, e.g. 1,200 + 96 = 1,296. The plain and B parts of ③ were
            ' cleared just above, so only 3C carries the amount.
            shz8PerDataRow.NKazeiShiireKingaku3C = .KazeiShiireKingaku3 + .KazeiShiireKingaku6
            ' Any one of the four V272 flags for ①, ②, ④ or ⑤ is enough to set the ③C flag; it is
            ' False only if all four are False.
            shz8PerDataRow.KazeiShiireKingaku3CKbn = ( _
                     .KazeiShiireKingaku1Kbn Or _
                     .KazeiShiireKingaku2Kbn Or _
                     .KazeiShiireKingaku4Kbn Or _
                     .KazeiShiireKingaku5Kbn _
                     )

            '課税仕入額(内,特殊)承認を受けた業を行う内国法人　　　⑦		
            shz8PerDataRow.NKazeiShiireKingaku4 = .NKazeiShiireKingaku7
            '	"	⑦区分					
            shz8PerDataRow.NKazeiShiireKingaku4Kbn = .NKazeiShiireKingaku7Kbn
            '課税仕入額(内,承認を受けた業を行う内国法人	⑧		
            shz8PerDataRow.NKazeiShiireKingaku5 = .NKazeiShiireKingaku8
            '				⑧区分					
            shz8PerDataRow.NKazeiShiireKingaku5Kbn = .NKazeiShiireKingaku8Kbn
            '課税仕入額(内,特殊,売上に係る対価返還等）⑨
            Call shz8PerDataRow.SetKazeiShiireKingaku6Null()
            Call shz8PerDataRow.SetKazeiShiireKingaku6BNull()
            Call shz8PerDataRow.SetKazeiShiireKingaku6BKbnNull()
            shz8PerDataRow.NKazeiShiireKingaku6C = .NKazeiShiireKingaku9
            ' The ⑥C flag is always cleared rather than taken from the source.
            shz8PerDataRow.KazeiShiireKingaku6CKbn = False

            '主たる取引    (24)別表四通表の①から	⑩					
            shz8PerDataRow.NKazeiShiireShotokuName = .NKazeiShiireShotokuName
            ' V272 ⑩ moves to the 8% column 7, and ⑪ to column 8, the same shift as on the sales
            ' side.
            shz8PerDataRow.NKazeiShiireKingaku7 = .NKazeiShiireKingaku10
            '　"　の区分を記載  (3) 課税売上額(小計)	⑪
            shz8PerDataRow.NKazeiShiireKingaku8 = .NKazeiShiireKingaku11
            '（２）貸倒れ額	⑫
            Call shz8PerDataRow.SetKazeiShiireKingaku9Null()
            Call shz8PerDataRow.SetKazeiShiireKingaku9BNull()
            ' ⑫ goes only into the C part; the plain and B parts are nulled first.
            shz8PerDataRow.NKazeiShiireKingaku9C = .NKazeiShiireKingaku12
            '課税仕入額(税抜き)	⑬
            shz8PerDataRow.NKazeiShiireKingaku10 = .NKazeiShiireKingaku13
            '返品等特定売上げ	⑭
            shz8PerDataRow.NKazeiShiireKingaku11 = .NKazeiShiireKingaku14
            '課税仕入額(税込み)	⑮
            Call shz8PerDataRow.SetKazeiShiireKingaku12Null()
            Call shz8PerDataRow.SetKazeiShiireKingaku12BNull()
            ' V272 ⑮ goes to 12C. All columns numbered 13 and 14 below, including the Karibarai
            ' and Zeikomi pair of 14, are nulled, since no V272 field maps to them.
            shz8PerDataRow.NKazeiShiireKingaku12C = .NKazeiShiireKingaku15
            Call shz8PerDataRow.SetKazeiShiireKingaku13Null()
            Call shz8PerDataRow.SetKazeiShiireKingaku13BNull()
            Call shz8PerDataRow.SetKazeiShiireKingaku13CNull()
            Call shz8PerDataRow.SetKazeiShiireKaribarai14Null()
            Call shz8PerDataRow.SetKazeiShiireZeikomi14Null()
            Call shz8PerDataRow.SetKazeiShiireKingaku14Null()
            '　  　　　　    (5)売上高	 ⑰－1
            shz8PerDataRow.NKazeiShiireKaribarai15 = .NKazeiShiireKaribarai
            ' Only Karibarai15 of the 15 group receives a value; Zeikomi15, Kingaku15 and
            ' Kingaku16 are nulled.
            Call shz8PerDataRow.SetKazeiShiireZeikomi15Null()
            Call shz8PerDataRow.SetKazeiShiireKingaku15Null()
            Call shz8PerDataRow.SetKazeiShiireKingaku16Null()

            '最終更新者ユーザID
            shz8PerDataRow.NLastUpdateUserID = usercontext.User.UserID
        End With

        '8%課税仕入内訳書Table の最初のRowをRemoveする
        If dataResultDs.Shz8perKazeiShiire.T_Shz8perKazeiShiire.Rows.Count > 0 Then dataResultDs.Shz8perKazeiShiire.T_Shz8perKazeiShiire.Rows.RemoveAt(0)

        'TypedDataSetに書いた値を追加する
        dataResultDs.Shz8perKazeiShiire.T_Shz8perKazeiShiire.AddT_Shz8perKazeiShiireRow(shz8PerDataRow)

    End Sub
#End Region

#Region " 特定課税仕入(2-7→4-8)"
    ''' <summary>特定課税仕入(2-7→4-8)</summary>
    ''' <remarks>内訳区分（"一般用 02書財2-7号の3様式"→"特定課税仕入"）</remarks>
    Private Sub SetV272TokuKazeiShiireDataFromV272ShinkokuIppan()
        ' Unlike the other methods, this one takes no user context, creates no row and removes
        ' nothing. It overwrites the IDs and two amounts in the existing row 0 of
        ' T_ShzV272TokuKazeiShiire, so both that table and T_ShzV272ShinkokushoIppan must already
        ' hold a row. All other columns, including the last-update user ID, keep their current
        ' values.
        Dim shzV272DataRow As ShzV272TokuKazeiShiireData.T_ShzV272TokuKazeiShiireRow
        Dim shzV272ShinkokuIppanDataRow As ShzV272ShinkokushoIppanData.T_ShzV272ShinkokushoIppanRow

        shzV272ShinkokuIppanDataRow = dataResultDs.ShzV272ShinkokushoIppan.T_ShzV272ShinkokushoIppan(0)
        ' The target is row 0 itself rather than a new row, so the assignments below change that
        ' row where it sits in the table.
        shzV272DataRow = dataResultDs.ShzV272TokuKazeiShiire.T_ShzV272TokuKazeiShiire(0)

        With shzV272ShinkokuIppanDataRow
            ' The ID columns of the target row are overwritten from the return row, so afterwards
            ' they match the row the amounts came from.
            shzV272DataRow.NJimushoID = .NJimushoID
            shzV272DataRow.NNaibuID = .NNaibuID

            '(1)	課税仕入れに係る支払対価の額	㉛		
            shzV272DataRow.NKingaku2 = .NIppanKingaku1

            '賃借料(内,特定課税仕入に係るもの)	㊱					
            shzV272DataRow.NKingaku5 = .NIppanKingaku5


        End With

    End Sub
#End Region

#End Region

End Class
