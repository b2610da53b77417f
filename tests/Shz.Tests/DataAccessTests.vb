Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.DataAccess2005
Imports Xunit

''' <summary>
''' Part 008: an aggregating DAC's delete-insert against the database stand-in, and the tax
''' calculation (ShzCalcLogic) on a filled data set, checked against amounts worked out by hand.
''' </summary>
Public Class DataAccessTests

    Private Const Jimusho As String = "Jalnorex00"

    Private Shared Function Context(ByVal naibuID As Integer) As UserContextData
        Dim ctx As New UserContextData
        ctx.JimushoID = Jimusho
        ctx.SubSystemID = "Shz"
        ctx.SubSystemVersion = 2005
        ctx.User.UserID = "tester"
        ctx.Komonsaki.NaibuID = naibuID
        Return ctx
    End Function

#Region "ShzKentouInputDac: delete-insert in one transaction"

    ''' <summary>A review-screen save: two business-result periods and the review row.</summary>
    Private Shared Function KentouData(ByVal naibuID As Integer, ByVal uriage1 As Decimal, ByVal uriage2 As Decimal, _
                                       ByVal tantosha As String) As ShzKentouInputResultData
        Dim data As New ShzKentouInputResultData
        Dim eigyo As DataTable = data.FindDataset("ShzKomonsakiEigyoSeisekiData").Tables("M_CmmKomonsakiEigyoSeiseki")
        For kisu As Integer = 1 To 2
            Dim row As DataRow = eigyo.NewRow()
            row("JimushoID") = Jimusho
            row("NaibuID") = naibuID
            row("Kisu") = kisu
            row("KishuHiduke") = New Date(2022 + kisu, 4, 1)
            row("KimatsuHiduke") = New Date(2023 + kisu, 3, 31)
            row("Uriagedaka") = If(kisu = 1, uriage1, uriage2)
            row("Shohizei") = 123456D * kisu
            row("KazeiKbn") = "1"
            row("JigyoKbn5") = True
            row("TokkiJiko") = "期" & kisu.ToString()
            row("LastUpdateUserID") = "tester"
            eigyo.Rows.Add(row)
        Next
        Dim kento As DataTable = data.FindDataset("ShzKentoInfoData").Tables("T_ShzKentoInfo")
        Dim kentoRow As DataRow = kento.NewRow()
        kentoRow("JimushoID") = Jimusho
        kentoRow("NaibuID") = naibuID
        kentoRow("HanteiTantosha") = tantosha
        kentoRow("YohiKbn") = True
        kentoRow("LastUpdateUserID") = "tester"
        kento.Rows.Add(kentoRow)
        Return data
    End Function

    ''' <summary>Reads the client's rows back the way the review screen does.</summary>
    Private Shared Function ReadBack(ByVal ctx As UserContextData) As String()
        Dim dac As New ShzKentouInputDac
        Dim lines As New List(Of String)
        For kisu As Integer = 1 To 2
            For Each row As DataRow In dac.SelectData(ctx, kisu).FindDataset("ShzKomonsakiEigyoSeisekiData").Tables("M_CmmKomonsakiEigyoSeiseki").Rows
                lines.Add(String.Format("{0}|{1:yyyy-MM-dd}|{2:yyyy-MM-dd}|{3:0}|{4:0}|{5}|{6}|{7}", row("Kisu"), row("KishuHiduke"), row("KimatsuHiduke"),
                                        CDec(row("Uriagedaka")), CDec(row("Shohizei")), row("KazeiKbn"), CBool(row("JigyoKbn5")), row("TokkiJiko")))
            Next
        Next
        For Each row As DataRow In dac.SelectKentoInfoData(ctx).FindDataset("ShzKentoInfoData").Tables("T_ShzKentoInfo").Rows
            lines.Add(String.Format("{0}|{1}|{2}", row("HanteiTantosha"), row("YohiKbn"), row("LastUpdateUserID")))
        Next
        Return lines.ToArray()
    End Function

    <Fact>
    Public Sub KentouSaveReplacesTheClientsRowsAndReadsBackEqual()
        Dim ctx As UserContextData = Context(50101)
        Dim dac As New ShzKentouInputDac

        dac.DeleteInsertData(ctx, KentouData(50101, 1000000D, 2000000D, "山田"))
        ' A second save replaces every row of the client rather than adding to them.
        dac.DeleteInsertData(ctx, KentouData(50101, 1500000D, 2500000D, "佐藤"))

        Assert.Equal(New String() {
            "1|2023-04-01|2024-03-31|1500000|123456|1|True|期1",
            "2|2024-04-01|2025-03-31|2500000|246912|1|True|期2",
            "佐藤|True|tester"}, ReadBack(ctx))
    End Sub

    <Fact>
    Public Sub KentouSaveThatFailsInTheSecondDacRollsBackTheWholeSet()
        Dim ctx As UserContextData = Context(50102)
        Dim dac As New ShzKentouInputDac
        dac.DeleteInsertData(ctx, KentouData(50102, 1000000D, 2000000D, "山田"))
        Dim saved As String() = ReadBack(ctx)

        ' The business results are rewritten first; then the review table gets two rows for one
        ' key, which the primary key refuses.
        Dim bad As ShzKentouInputResultData = KentouData(50102, 9000000D, 9100000D, "佐藤")
        Dim kento As DataTable = bad.FindDataset("ShzKentoInfoData").Tables("T_ShzKentoInfo")
        kento.Constraints.Clear()
        kento.Rows.Add(kento.Rows(0).ItemArray)
        Assert.Throws(Of SqlException)(Sub() dac.DeleteInsertData(ctx, bad))

        Assert.Equal(saved, ReadBack(ctx))
    End Sub

#End Region

#Region "ShzCalcLogic: IppanAll / KaniAll"

    ''' <summary>
    ''' The data set the output logic hands to the calculation: every table of the current forms,
    ''' one row each for the client, for a corporation on the current return (form "6", schedules
    ''' 1-3/2-3 and 4-3/5-3, no 20% special rule), single business of type 5 (services, 50%).
    ''' </summary>
    Private Shared Function FilledDataSet() As DataSet
        Dim ds As DataSet = New ShzVR051TeiOutResultData().GetAllDataSet()
        For Each table As DataTable In ds.Tables
            ' Tables of numbered lines (refund details) stay empty, as for a client without them.
            If table.Columns.Contains("Renban") Then Continue For
            Dim row As DataRow = table.NewRow()
            If table.Columns.Contains("JimushoID") Then row("JimushoID") = Jimusho
            If table.Columns.Contains("NaibuID") Then row("NaibuID") = 1
            ' Other columns that refuse nulls get their type's zero value.
            For Each column As DataColumn In table.Columns
                If Not column.AllowDBNull AndAlso row.IsNull(column) Then
                    row(column) = If(column.DataType Is GetType(String), CObj(""), Activator.CreateInstance(column.DataType))
                End If
            Next
            table.Rows.Add(row)
        Next
        With ds.Tables("M_CmmKomonsakiInfo").Rows(0)
            .Item("HojinKojinKbn") = False
            .Item("KazeiKbn") = "0"
            .Item("JigyobunruiKbn") = False
            .Item("JigyoKbn5") = True
        End With
        With ds.Tables("T_ShzBase").Rows(0)
            .Item("ShinkokushoYoshikiKbn") = "6"
            .Item("FuhyoYoshikiKbn") = "0"
            .Item("NiwaritokureiKbn") = False
        End With
        With ds.Tables("T_ShzVR051ShinkokushoIppan").Rows(0)
            .Item("FromKazeiKikan") = New Date(2024, 4, 1)
            .Item("ToKazeiKikan") = New Date(2025, 3, 31)
        End With
        With ds.Tables("T_ShzVR051ShinkokushoKani").Rows(0)
            .Item("FromKazeiKikan") = New Date(2024, 4, 1)
            .Item("ToKazeiKikan") = New Date(2025, 3, 31)
        End With
        Return ds
    End Function

    ''' <summary>
    ''' General method. Sales and purchases as the corporation enters them on schedule 2-3 (sales
    ''' without tax, purchases with tax) and 1-3 (sales without tax). By hand, standard rate only:
    ''' sales 12,345,678 → base 12,345,000 (thousands cut) → national tax 7.8% = 962,910;
    ''' purchases 5,432,100 × 7.8/110 = 385,185.8 → 385,185; all deductible (ratio 100%);
    ''' 962,910 − 385,185 = 577,725 → 577,700 (hundreds cut); local 577,700 × 22/78 = 162,941 →
    ''' 162,900. Mixed: 8% sales 3,000,500 → 3,000,000 × 6.24% = 187,200; 10% sales 7,000,999 →
    ''' 7,000,000 × 7.8% = 546,000; purchases 1,234,567 × 6.24/108 = 71,330.3 → 71,330 and
    ''' 2,345,678 × 7.8/110 = 166,329.9 → 166,329; 733,200 − 237,659 = 495,541 → 495,500; local
    ''' 495,500 × 22/78 = 139,756.4 → 139,700.
    ''' </summary>
    <Theory>
    <InlineData(0, 12345678, 0, 5432100, 0, 12345000, 0, 962910, 0, 385185, 577700, 162900)>
    <InlineData(3000500, 7000999, 1234567, 2345678, 3000000, 7000000, 187200, 546000, 71330, 166329, 495500, 139700)>
    Public Sub IppanAllGivesTheTaxTheRatesGive(ByVal sales8 As Decimal, ByVal sales10 As Decimal,
                                               ByVal purchases8 As Decimal, ByVal purchases10 As Decimal,
                                               ByVal base8 As Decimal, ByVal base10 As Decimal,
                                               ByVal tax8 As Decimal, ByVal tax10 As Decimal,
                                               ByVal deduction8 As Decimal, ByVal deduction10 As Decimal,
                                               ByVal nationalTax As Decimal, ByVal localTax As Decimal)
        Dim ds As DataSet = FilledDataSet()
        With ds.Tables("T_ShzVR051Fhyo2_3Ippan").Rows(0)
            .Item("Fhyo2_3Kingaku1A") = sales8
            .Item("Fhyo2_3Kingaku1B") = sales10
            .Item("Fhyo2_3Kingaku9A") = purchases8
            .Item("Fhyo2_3Kingaku9B") = purchases10
        End With
        With ds.Tables("T_ShzVR030Fhyo1_3Ippan").Rows(0)
            .Item("Fhyo1_3Kingaku1_1A") = sales8
            .Item("Fhyo1_3Kingaku1_1B") = sales10
        End With

        Dim result As DataSet = New ShzCalcLogic().IppanAll(Context(1), ds)

        With result.Tables("T_ShzVR030Fhyo1_3Ippan").Rows(0)
            Assert.Equal(base8, CDec(.Item("Fhyo1_3Kingaku1A")))
            Assert.Equal(base10, CDec(.Item("Fhyo1_3Kingaku1B")))
            Assert.Equal(tax8, CDec(.Item("Fhyo1_3Kingaku2A")))
            Assert.Equal(tax10, CDec(.Item("Fhyo1_3Kingaku2B")))
            Assert.Equal(deduction8, CDec(.Item("Fhyo1_3Kingaku4A")))
            Assert.Equal(deduction10, CDec(.Item("Fhyo1_3Kingaku4B")))
            Assert.Equal(nationalTax, CDec(.Item("Fhyo1_3Kingaku9C")))
            Assert.Equal(localTax, CDec(.Item("Fhyo1_3Kingaku13C")))
        End With
    End Sub

    ''' <summary>
    ''' General method, schedules 2-1/2-2: returns exceed the standard-rate sales. By hand: 1F =
    ''' −500,000 → 4F floored at 0; 5F is the amount of 4F, 0; 7F = 5F + non-taxable 2,000,000 =
    ''' 2,000,000 (not 1,500,000).
    ''' </summary>
    <Fact>
    Public Sub IppanAllTakesLine5FromTheFlooredLine4()
        Dim ds As DataSet = FilledDataSet()
        ds.Tables("T_ShzBase").Rows(0)("FuhyoYoshikiKbn") = "1"
        With ds.Tables("T_ShzVR051Fhyo2_1Ippan").Rows(0)
            .Item("Fhyo2_1Kingaku1E") = -500000D
            .Item("Fhyo2_1Kingaku6F") = 2000000D
        End With

        Dim result As DataSet = New ShzCalcLogic().IppanAll(Context(1), ds)

        With result.Tables("T_ShzVR051Fhyo2_1Ippan").Rows(0)
            Assert.Equal(0D, CDec(.Item("Fhyo2_1Kingaku4F")))
            Assert.Equal(0D, CDec(.Item("Fhyo2_1Kingaku5F")))
            Assert.Equal(2000000D, CDec(.Item("Fhyo2_1Kingaku7F")))
        End With
    End Sub

    ''' <summary>
    ''' Simplified method, services (deemed purchase rate 50%). By hand, standard rate only: base
    ''' 12,345,000 → 962,910; deduction 962,910 × 50% = 481,455; 481,455 → 481,400 (hundreds
    ''' cut); local 481,400 × 22/78 = 135,779.5 → 135,700. Mixed: 187,200 and 546,000 as above;
    ''' deductions 93,600 and 273,000; 733,200 − 366,600 = 366,600; local 366,600 × 22/78 = 103,400.
    ''' 令和元年10月 forms (style "4"), type 3 (70%), 6.3% sales 10,000,000 → 630,000; deduction
    ''' 630,000 × 70% = 441,000 (5-2 ⑤, 4-2 ④); 630,000 − 441,000 = 189,000 (4-1 ⑨); local
    ''' 189,000 × 17/63 = 51,000.
    ''' </summary>
    <Theory>
    <InlineData(0, 12345678, 0, 962910, 0, 481455, 481400, 135700)>
    <InlineData(3000500, 7000999, 187200, 546000, 93600, 273000, 366600, 103400)>
    <InlineData(0, 0, 0, 0, 0, 0, 189000, 51000, "4", 3, 10000000, 441000)>
    Public Sub KaniAllGivesTheTaxTheDeemedRateGives(ByVal sales8 As Decimal, ByVal sales10 As Decimal,
                                                    ByVal tax8 As Decimal, ByVal tax10 As Decimal,
                                                    ByVal deduction8 As Decimal, ByVal deduction10 As Decimal,
                                                    ByVal nationalTax As Decimal, ByVal localTax As Decimal,
                                                    Optional ByVal yoshiki As String = "6", Optional ByVal jigyo As Integer = 5,
                                                    Optional ByVal sales63 As Decimal = 0, Optional ByVal deduction63 As Decimal = 0)
        Dim ds As DataSet = FilledDataSet()
        ds.Tables("M_CmmKomonsakiInfo").Rows(0)("KazeiKbn") = "1"
        ' The lowest type set counts, so a lower one overrides the data set's type 5.
        ds.Tables("M_CmmKomonsakiInfo").Rows(0)("JigyoKbn" & jigyo) = True
        ds.Tables("T_ShzBase").Rows(0)("ShinkokushoYoshikiKbn") = yoshiki
        ds.Tables("T_Shz10PerFhyo4_2Kani").Rows(0)("Fhyo4_2Kingaku1_1C") = sales63
        With ds.Tables("T_ShzVR030Fhyo4_3Kani").Rows(0)
            .Item("Fhyo4_3Kingaku1_1A") = sales8
            .Item("Fhyo4_3Kingaku1_1B") = sales10
        End With

        Dim result As DataSet = New ShzCalcLogic().KaniAll(Context(1), ds)

        If yoshiki = "4" Then
            ' The 令和元年10月 forms: the old rate on 5-2 and 4-2, the tax on 4-1.
            Assert.Equal(deduction63, CDec(result.Tables("T_Shz10PerFhyo5_2Kani").Rows(0)("Fhyo5_2Kingaku5C")))
            Assert.Equal(deduction63, CDec(result.Tables("T_Shz10PerFhyo4_2Kani").Rows(0)("Fhyo4_2Kingaku4C")))
            Assert.Equal(nationalTax, CDec(result.Tables("T_Shz10PerFhyo4_1Kani").Rows(0)("Fhyo4_1Kingaku9F")))
            Assert.Equal(localTax, CDec(result.Tables("T_Shz10PerFhyo4_1Kani").Rows(0)("Fhyo4_1Kingaku16F")))
            Return
        End If
        With result.Tables("T_ShzVR030Fhyo5_3Kani").Rows(0)
            Assert.Equal(tax8, CDec(.Item("Fhyo5_3Kingaku1A")))
            Assert.Equal(tax10, CDec(.Item("Fhyo5_3Kingaku1B")))
            Assert.Equal(deduction8, CDec(.Item("Fhyo5_3Kingaku5A")))
            Assert.Equal(deduction10, CDec(.Item("Fhyo5_3Kingaku5B")))
        End With
        With result.Tables("T_ShzVR030Fhyo4_3Kani").Rows(0)
            Assert.Equal(nationalTax, CDec(.Item("Fhyo4_3Kingaku9C")))
            Assert.Equal(localTax, CDec(.Item("Fhyo4_3Kingaku13C")))
        End With
    End Sub

#End Region

End Class
