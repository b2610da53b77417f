' Builds a one-row C_ShzShohizeigaku result for the client given by jimushoID, naibuID and the
' data version. GetShohizeigaku reads the client record and the base record, then picks one
' private builder using ShinkokushoYoshikiKbn and KazeiKbn. Each builder loads row 0 of its form
' through that form's Dac and copies the period fields and a fixed set of numbered amounts into a
' new output row. It then fills TokiKazeiUriagedaka from the form itself, from a supplementary
' schedule, or with zero. After the builder returns, GetShohizeigaku scales that one field down by
' 1000, which works because every path, including the blank one, adds exactly one row.
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.DataAccess2005
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library


''' <summary>
''' GetShohizeigaku is the only public member. Every other function is a private builder that
''' creates its own CShzShohizeigakuData, so no state is shared between calls.
''' </summary>
Public Class ShzShohizeigakuInyoBusinessLogic
    Inherits BusinessLogicBase

#Region " 申告書付表データ取得 "
    ''' <summary>
    ''' 申告書付表データ取得
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="userContext2">ユーザコンテキスト</param>
    ''' <returns>データセット</returns>
    ''' <remarks></remarks>
    Public Function GetShohizeigaku(ByVal userContext As UserContextData, ByVal userContext2 As UserContextData) As DataSet

        ' ds is typed as DataSet so that whichever builder runs can be assigned to it. The later
        ' rounding step reads the table by name rather than through the typed property.
        Dim ds As DataSet
        Dim shzData As ShzBaseData
        ' All three keys come from userContext alone and are passed unchanged to every Dac call
        ' below.
        Dim jimushoID As String = userContext.JimushoID
        Dim naibuID As Integer = userContext.Komonsaki.NaibuID
        Dim dataVersion As Integer = userContext.SubSystemVersion

        Dim dacKomonsaki As New ShzKomonsakiInfoDac
        Dim shzKomonsaki As New ShzKomonsakiInfoData
        ' The client rows are merged into a new typed dataset so that M_CmmKomonsakiInfo(0) can be
        ' read in cases 3 to 6. If the select returns no row, those cases fail on index 0.
        shzKomonsaki.Merge(dacKomonsaki.SelectInfo(jimushoID, naibuID))

        Dim dacShzBase As New ShzBaseDac
        ' The two skipped positional arguments are left at SelectInfo's defaults. The same call
        ' shape is used for every Dac in this class.
        shzData = dacShzBase.SelectInfo(jimushoID, naibuID, , , dataVersion)

        ' T_ShzBase(0) assumes the base select returned at least one row. The value stays a string
        ' here because the form-4/5 builder compares it against "4".
        Dim yoshikiKbn As String = shzData.T_ShzBase(0).ShinkokushoYoshikiKbn

        ' The value is compared as a number after NullReplace.NInt. For example, "1" or "2" falls
        ' under Is <= 2, and "7" falls to Case Else. Both give the blank row, so only 3, 4, 5 and
        ' 6 load real form data.
        Select Case NullReplace.NInt(yoshikiKbn)
            Case Is <= 2
                ds = GetBlankData()
            Case 3
                ' Only KazeiKbn "1" takes the Kani builder. Any other value, including an empty
                ' string, takes the Ippan builder.
                If shzKomonsaki.M_CmmKomonsakiInfo(0).KazeiKbn = "1" Then
                    ds = GetShz6ShuShinkokushoKaniData(jimushoID, naibuID, dataVersion)
                Else
                    ds = GetShzV272ShinkokushoIppanData(jimushoID, naibuID, dataVersion)
                End If
            ' Codes 4 and 5 share one builder. Only the Ippan branch is passed yoshikiKbn, because
            ' that builder reads a different schedule for "4" than for "5".
            Case 4, 5
                If shzKomonsaki.M_CmmKomonsakiInfo(0).KazeiKbn = "1" Then
                    ds = GetShz10PerShinkokushoKaniData(jimushoID, naibuID, dataVersion)
                Else
                    Dim fuhyoYoshikiKbn As String = shzData.T_ShzBase(0).FuhyoYoshikiKbn
                    ds = GetShz10PerShinkokushoIppanData(jimushoID, naibuID, dataVersion, yoshikiKbn, fuhyoYoshikiKbn)
                End If
            Case 6
                If shzKomonsaki.M_CmmKomonsakiInfo(0).KazeiKbn = "1" Then
                    ' The Boolean flag from the base row decides, inside the code-6 builders,
                    ' whether taxable sales come from schedule 6x.
                    Dim niwaritokureiKbn As Boolean = shzData.T_ShzBase(0).NiwaritokureiKbn
                    ds = GetShzVR051ShinkokushoKaniData(jimushoID, naibuID, dataVersion, niwaritokureiKbn)
                Else
                    ' The Ippan builder for code 6 needs fuhyoYoshikiKbn only when
                    ' niwaritokureiKbn is False, but both are always read and passed.
                    Dim fuhyoYoshikiKbn As String = shzData.T_ShzBase(0).FuhyoYoshikiKbn
                    Dim niwaritokureiKbn As Boolean = shzData.T_ShzBase(0).NiwaritokureiKbn
                    ds = GetShzVR051ShinkokushoIppanData(jimushoID, naibuID, dataVersion, yoshikiKbn, fuhyoYoshikiKbn, niwaritokureiKbn)
                End If
            Case Else
                ds = GetBlankData()
        End Select

        ' The builders store the unscaled amount, and this single step divides it by 1000 for
        ' every path. For example, 12,345,678 gives 12,345.678, and RoundDown with 0 digits makes
        ' it 12,345. A zero from the blank or zero-set builders stays 0. Adding scaling inside a
        ' builder would apply it twice.
        ds.Tables("C_ShzShohizeigaku").Rows(0).Item("TokiKazeiUriagedaka") = Math.RoundDown(NullReplace.NDec(ds.Tables("C_ShzShohizeigaku").Rows(0).Item("TokiKazeiUriagedaka")) / 1000, 0)

        Return ds

    End Function
#End Region

#Region " データがないときのOUT "
    ''' <summary>
    ''' データがないときの OUT
    ''' </summary>
    ''' <returns>データ</returns>
    ''' <remarks></remarks>
    Private Function GetBlankData() As CShzShohizeigakuData
        ' The function-name variable is the return value. One NewRow is added with no column
        ' assigned, so the caller's row 0 exists but holds only the row's default values.
        GetBlankData = New CShzShohizeigakuData
        GetBlankData.C_ShzShohizeigaku.AddC_ShzShohizeigakuRow(GetBlankData.C_ShzShohizeigaku.NewC_ShzShohizeigakuRow)
    End Function
#End Region

#Region " 簡易 申告書データ "
    ''' <summary>
    ''' 申告書データ（簡易）
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>データ</returns>
    ''' <remarks></remarks>
    Private Function GetShz6ShuShinkokushoKaniData(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal dataVersion As Integer) As CShzShohizeigakuData

        Dim ds As Shz6ShuShinkokushoKaniData
        Dim dr As Shz6ShuShinkokushoKaniData.T_Shz6ShuShinkokushoKaniRow
        Dim dac As New Shz6ShuShinkokushoKaniDac

        ' Loads the form row for the same three keys. Row 0 is read below without a count check,
        ' so an empty result throws.
        ds = dac.SelectInfo(jimushoID, naibuID, , , dataVersion)

        GetShz6ShuShinkokushoKaniData = New CShzShohizeigakuData
        dr = ds.T_Shz6ShuShinkokushoKani(0)

        ' The output row is created from the result's own table and is added only after all fields
        ' are set.
        Dim drOut As CShzShohizeigakuData.C_ShzShohizeigakuRow = GetShz6ShuShinkokushoKaniData.C_ShzShohizeigaku.NewC_ShzShohizeigakuRow
        drOut.NShinkokushoKbn = dr.NShinkokushoKbn
        drOut.NFromKazeiKikan = dr.NFromKazeiKikan
        drOut.NToKazeiKikan = dr.NToKazeiKikan
        drOut.NFromChukanShinkokuKikan = dr.NFromChukanShinkokuKikan
        drOut.NToChukanShinkokuKikan = dr.NToChukanShinkokuKikan
        ' Items 8 to 12, 19, 21 to 23 and 26 of the form map to the same output fields in all six
        ' builders. A change to this mapping must be repeated in each one.
        drOut.NKojoFusokuKanpuZeigaku = dr.NKaniKingaku8
        drOut.NSashihikiZeigaku = dr.NKaniKingaku9
        drOut.NChukanNofuZeigaku = dr.NKaniKingaku10
        drOut.NNofuZeigaku = dr.NKaniKingaku11
        drOut.NChukanNofuKanpuZeigaku = dr.NKaniKingaku12
        drOut.NKanpuJotoWarigaku = dr.NKaniKingaku19
        drOut.NChukanNofuJotoWarigaku = dr.NKaniKingaku21
        drOut.NNofuJotoWarigaku = dr.NKaniKingaku22
        drOut.NChukanNofuKanpuJotoWarigaku = dr.NKaniKingaku23
        drOut.NShohizeiChihoShohizeiGokeiZeigaku = dr.NKaniKingaku26
        '申告書に出さないため0セット
        drOut.NTokiKazeiUriagedaka = 0D
        GetShz6ShuShinkokushoKaniData.C_ShzShohizeigaku.AddC_ShzShohizeigakuRow(drOut)
        ' Clearing dr only drops the local reference. The result is already held in the
        ' function-name variable.
        dr = Nothing

    End Function
#End Region

#Region " 一般 A(注) 消費税及び地方消費税の確定（又は中間）申告書 （平成27年4月以降終了課税期間分）"
    ''' <summary>
    ''' 一般 A(注) 消費税及び地方消費税の確定（又は中間）申告書 （平成27年4月以降終了課税期間分）
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>データ</returns>
    ''' <remarks></remarks>
    Private Function GetShzV272ShinkokushoIppanData(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal dataVersion As Integer) As CShzShohizeigakuData

        Dim ds As ShzV272ShinkokushoIppanData
        Dim dr As ShzV272ShinkokushoIppanData.T_ShzV272ShinkokushoIppanRow
        Dim dac As New ShzV272ShinkokushoIppanDac

        ' Same pattern as the other builders: select by keys and version, then read only row 0.
        ds = dac.SelectInfo(jimushoID, naibuID, , , dataVersion)

        GetShzV272ShinkokushoIppanData = New CShzShohizeigakuData
        dr = ds.T_ShzV272ShinkokushoIppan(0)

        Dim drOut As CShzShohizeigakuData.C_ShzShohizeigakuRow = GetShzV272ShinkokushoIppanData.C_ShzShohizeigaku.NewC_ShzShohizeigakuRow
        drOut.NShinkokushoKbn = dr.NShinkokushoKbn
        drOut.NFromKazeiKikan = dr.NFromKazeiKikan
        drOut.NToKazeiKikan = dr.NToKazeiKikan
        drOut.NFromChukanShinkokuKikan = dr.NFromChukanShinkokuKikan
        drOut.NToChukanShinkokuKikan = dr.NToChukanShinkokuKikan
        ' The Ippan form uses the NIppanKingaku columns with the same item numbers that the Kani
        ' builders take from NKaniKingaku.
        drOut.NKojoFusokuKanpuZeigaku = dr.NIppanKingaku8
        drOut.NSashihikiZeigaku = dr.NIppanKingaku9
        drOut.NChukanNofuZeigaku = dr.NIppanKingaku10
        drOut.NNofuZeigaku = dr.NIppanKingaku11
        drOut.NChukanNofuKanpuZeigaku = dr.NIppanKingaku12
        drOut.NKanpuJotoWarigaku = dr.NIppanKingaku19
        drOut.NChukanNofuJotoWarigaku = dr.NIppanKingaku21
        drOut.NNofuJotoWarigaku = dr.NIppanKingaku22
        drOut.NChukanNofuKanpuJotoWarigaku = dr.NIppanKingaku23
        drOut.NShohizeiChihoShohizeiGokeiZeigaku = dr.NIppanKingaku26
        '申告書に出さないため0セット
        drOut.NTokiKazeiUriagedaka = 0D
        GetShzV272ShinkokushoIppanData.C_ShzShohizeigaku.AddC_ShzShohizeigakuRow(drOut)
        dr = Nothing

    End Function
#End Region

#Region " 一般 D 消費税及び地方消費税の確定（又は中間）申告書 B（平成27年4月以降終了課税期間分）"
    ''' <summary>
    ''' 一般 D 消費税及び地方消費税の確定（又は中間）申告書 B（平成27年4月以降終了課税期間分）
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <param name="yoshikiKbn">書式区分</param>
    ''' <param name="fuhyoYoshikiKbn">付表書式区分</param>
    ''' <returns>データ</returns>
    ''' <remarks></remarks>
    Private Function GetShz10PerShinkokushoIppanData(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal dataVersion As Integer, ByVal yoshikiKbn As String, ByVal fuhyoYoshikiKbn As String) As CShzShohizeigakuData

        Dim ds As Shz10PerShinkokushoIppanData
        Dim drFhyo2_1 As Shz10PerFhyo2_1IppanData
        Dim drFhyo2_3 As ShzVR030Fhyo2_3IppanData
        Dim drFhyo2_1Hojo As ShzVR030Fhyo2_1IppanData
        Dim dr As Shz10PerShinkokushoIppanData.T_Shz10PerShinkokushoIppanRow
        Dim dac As New Shz10PerShinkokushoIppanDac
        ' Starts at zero and is always overwritten by exactly one of the three schedule branches
        ' below.
        Dim tokiKazeiUriage As Decimal = 0

        ' The main form is loaded first. The schedule chosen next supplies only
        ' TokiKazeiUriagedaka.
        ds = dac.SelectInfo(jimushoID, naibuID, , , dataVersion)
        ' The caller sends only "4" or "5". "4" reads Shz10PerFhyo2_1, and any other value goes to
        ' the ShzVR030 schedules, chosen by fuhyoYoshikiKbn.
        If yoshikiKbn = "4" Then
            '一般A(注)=付表2-1、一般B(注)=2-3、一般A630条2項=2-1-2、一般B630条2項=2-3-2
            drFhyo2_1 = New Shz10PerFhyo2_1IppanDac().SelectInfo(jimushoID, naibuID, , , dataVersion)
            ' Taxable sales are the sum of two columns from schedule row 0. For example, 8,000,000
            ' plus 2,000,000 gives 10,000,000, which the caller later turns into 10,000.
            tokiKazeiUriage = drFhyo2_1.T_Shz10PerFhyo2_1Ippan(0).Fhyo2_1Kingaku1F + drFhyo2_1.T_Shz10PerFhyo2_1Ippan(0).Fhyo2_1Kingaku2F
        Else
            ' Only "0" selects schedule 2-3. Any other value, including empty, reads schedule 2-1
            ' from the ShzVR030 family.
            If fuhyoYoshikiKbn = "0" Then
                drFhyo2_3 = New ShzVR030Fhyo2_3IppanDac().SelectInfo(jimushoID, naibuID, , , dataVersion)
                ' Schedule 2-3 contributes its columns 1C and 2C, not the F columns used by
                ' schedule 2-1.
                tokiKazeiUriage = drFhyo2_3.T_ShzVR030Fhyo2_3Ippan(0).Fhyo2_3Kingaku1C + drFhyo2_3.T_ShzVR030Fhyo2_3Ippan(0).Fhyo2_3Kingaku2C
            Else
                drFhyo2_1Hojo = New ShzVR030Fhyo2_1IppanDac().SelectInfo(jimushoID, naibuID, , , dataVersion)
                tokiKazeiUriage = drFhyo2_1Hojo.T_ShzVR030Fhyo2_1Ippan(0).Fhyo2_1Kingaku1F + drFhyo2_1Hojo.T_ShzVR030Fhyo2_1Ippan(0).Fhyo2_1Kingaku2F
            End If
        End If

        GetShz10PerShinkokushoIppanData = New CShzShohizeigakuData
        dr = ds.T_Shz10PerShinkokushoIppan(0)

        Dim drOut As CShzShohizeigakuData.C_ShzShohizeigakuRow = GetShz10PerShinkokushoIppanData.C_ShzShohizeigaku.NewC_ShzShohizeigakuRow
        drOut.NShinkokushoKbn = dr.NShinkokushoKbn
        drOut.NFromKazeiKikan = dr.NFromKazeiKikan
        drOut.NToKazeiKikan = dr.NToKazeiKikan
        drOut.NFromChukanShinkokuKikan = dr.NFromChukanShinkokuKikan
        drOut.NToChukanShinkokuKikan = dr.NToChukanShinkokuKikan
        drOut.NKojoFusokuKanpuZeigaku = dr.NIppanKingaku8
        drOut.NSashihikiZeigaku = dr.NIppanKingaku9
        drOut.NChukanNofuZeigaku = dr.NIppanKingaku10
        drOut.NNofuZeigaku = dr.NIppanKingaku11
        drOut.NChukanNofuKanpuZeigaku = dr.NIppanKingaku12
        drOut.NKanpuJotoWarigaku = dr.NIppanKingaku19
        drOut.NChukanNofuJotoWarigaku = dr.NIppanKingaku21
        drOut.NNofuJotoWarigaku = dr.NIppanKingaku22
        drOut.NChukanNofuKanpuJotoWarigaku = dr.NIppanKingaku23
        drOut.NShohizeiChihoShohizeiGokeiZeigaku = dr.NIppanKingaku26
        ' The unscaled sum is stored here; the division by 1000 happens in GetShohizeigaku.
        drOut.NTokiKazeiUriagedaka = tokiKazeiUriage
        GetShz10PerShinkokushoIppanData.C_ShzShohizeigaku.AddC_ShzShohizeigakuRow(drOut)
        dr = Nothing

    End Function
#End Region

#Region " 簡易 消費税及び地方消費税の確定（又は中間）申告書(一般A申告書付表１使用)（平成27年4月以降終了課税期間分） "
    ''' <summary>
    ''' 簡易 消費税及び地方消費税の確定（又は中間）申告書(一般A申告書付表１使用)（平成27年4月以降終了課税期間分）
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>データ</returns>
    ''' <remarks></remarks>
    Private Function GetShz10PerShinkokushoKaniData(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal dataVersion As Integer) As CShzShohizeigakuData

        Dim ds As Shz10PerShinkokushoKaniData
        Dim dr As Shz10PerShinkokushoKaniData.T_Shz10PerShinkokushoKaniRow
        Dim dac As New Shz10PerShinkokushoKaniDac

        ' This Kani builder reads no schedule. Its taxable sales come from the form row itself.
        ds = dac.SelectInfo(jimushoID, naibuID, , , dataVersion)

        GetShz10PerShinkokushoKaniData = New CShzShohizeigakuData
        dr = ds.T_Shz10PerShinkokushoKani(0)

        Dim drOut As CShzShohizeigakuData.C_ShzShohizeigakuRow = GetShz10PerShinkokushoKaniData.C_ShzShohizeigaku.NewC_ShzShohizeigakuRow
        drOut.NShinkokushoKbn = dr.NShinkokushoKbn
        drOut.NFromKazeiKikan = dr.NFromKazeiKikan
        drOut.NToKazeiKikan = dr.NToKazeiKikan
        drOut.NFromChukanShinkokuKikan = dr.NFromChukanShinkokuKikan
        drOut.NToChukanShinkokuKikan = dr.NToChukanShinkokuKikan
        drOut.NKojoFusokuKanpuZeigaku = dr.NKaniKingaku8
        drOut.NSashihikiZeigaku = dr.NKaniKingaku9
        drOut.NChukanNofuZeigaku = dr.NKaniKingaku10
        drOut.NNofuZeigaku = dr.NKaniKingaku11
        drOut.NChukanNofuKanpuZeigaku = dr.NKaniKingaku12
        drOut.NKanpuJotoWarigaku = dr.NKaniKingaku19
        drOut.NChukanNofuJotoWarigaku = dr.NKaniKingaku21
        drOut.NNofuJotoWarigaku = dr.NKaniKingaku22
        drOut.NChukanNofuKanpuJotoWarigaku = dr.NKaniKingaku23
        drOut.NShohizeiChihoShohizeiGokeiZeigaku = dr.NKaniKingaku26
        '申告書に出す
        drOut.NTokiKazeiUriagedaka = dr.NKaniKingaku15
        GetShz10PerShinkokushoKaniData.C_ShzShohizeigaku.AddC_ShzShohizeigakuRow(drOut)
        dr = Nothing

    End Function
#End Region

#Region " 一般 申告書D 消費税及び地方消費税の確定（又は中間）申告書 B（平成28年4月以降終了課税期間分） "
    ''' <summary>
    ''' 一般 申告書D 消費税及び地方消費税の確定（又は中間）申告書 B（平成28年4月以降終了課税期間分）
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <param name="yoshikiKbn">書式区分</param>
    ''' <param name="fuhyoYoshikiKbn">付表書式区分</param>
    ''' <param name="niwaritokureiKbn">2割特例区分</param>
    ''' <returns>データ</returns>
    ''' <remarks></remarks>
    Private Function GetShzVR051ShinkokushoIppanData(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal dataVersion As Integer, ByVal yoshikiKbn As String, ByVal fuhyoYoshikiKbn As String, ByVal niwaritokureiKbn As Boolean) As CShzShohizeigakuData

        Dim ds As ShzVR051ShinkokushoIppanData
        Dim drFhyo6x As ShzVR051Fhyo6xData
        Dim drFhyo2_3 As ShzVR051Fhyo2_3IppanData
        Dim drFhyo2_1 As ShzVR051Fhyo2_1IppanData
        Dim dr As ShzVR051ShinkokushoIppanData.T_ShzVR051ShinkokushoIppanRow
        Dim dac As New ShzVR051ShinkokushoIppanDac
        Dim tokiKazeiUriage As Decimal = 0

        ' As in the form-4/5 builder, the main form is read first, and a schedule is consulted
        ' only for taxable sales.
        ds = dac.SelectInfo(jimushoID, naibuID, , , dataVersion)

        ' When the flag is True, schedule 6x column 1C is used, whatever fuhyoYoshikiKbn holds,
        ' and no schedule-2 Dac is called.
        If niwaritokureiKbn Then
            ' 2割特例該当
            ' 取得元＝付表61号の様式の（６）
            drFhyo6x = New ShzVR051Fhyo6xDac().SelectInfo(jimushoID, naibuID, , , dataVersion)
            tokiKazeiUriage = drFhyo6x.T_ShzVR051Fhyo6x(0).Fhyo6Kingaku1C
        Else
            ' 2割特例非該当
            If fuhyoYoshikiKbn = "0" Then
                ' 付表２（３）
                drFhyo2_3 = New ShzVR051Fhyo2_3IppanDac().SelectInfo(jimushoID, naibuID, , , dataVersion)
                ' Same 1C-plus-2C sum as the ShzVR030 schedule 2-3 branch, for example 5,000,000
                ' plus 0 gives 5,000,000.
                tokiKazeiUriage = drFhyo2_3.T_ShzVR051Fhyo2_3Ippan(0).Fhyo2_3Kingaku1C + drFhyo2_3.T_ShzVR051Fhyo2_3Ippan(0).Fhyo2_3Kingaku2C
            Else
                ' 付表２－１
                drFhyo2_1 = New ShzVR051Fhyo2_1IppanDac().SelectInfo(jimushoID, naibuID, , , dataVersion)
                ' Schedule 2-1 contributes the 1F and 2F columns. Each schedule Dac is created
                ' fresh and used once.
                tokiKazeiUriage = drFhyo2_1.T_ShzVR051Fhyo2_1Ippan(0).Fhyo2_1Kingaku1F + drFhyo2_1.T_ShzVR051Fhyo2_1Ippan(0).Fhyo2_1Kingaku2F
            End If
        End If


        GetShzVR051ShinkokushoIppanData = New CShzShohizeigakuData
        dr = ds.T_ShzVR051ShinkokushoIppan(0)

        Dim drOut As CShzShohizeigakuData.C_ShzShohizeigakuRow = GetShzVR051ShinkokushoIppanData.C_ShzShohizeigaku.NewC_ShzShohizeigakuRow
        drOut.NShinkokushoKbn = dr.NShinkokushoKbn
        drOut.NFromKazeiKikan = dr.NFromKazeiKikan
        drOut.NToKazeiKikan = dr.NToKazeiKikan
        drOut.NFromChukanShinkokuKikan = dr.NFromChukanShinkokuKikan
        drOut.NToChukanShinkokuKikan = dr.NToChukanShinkokuKikan
        drOut.NKojoFusokuKanpuZeigaku = dr.NIppanKingaku8
        drOut.NSashihikiZeigaku = dr.NIppanKingaku9
        drOut.NChukanNofuZeigaku = dr.NIppanKingaku10
        drOut.NNofuZeigaku = dr.NIppanKingaku11
        drOut.NChukanNofuKanpuZeigaku = dr.NIppanKingaku12
        drOut.NKanpuJotoWarigaku = dr.NIppanKingaku19
        drOut.NChukanNofuJotoWarigaku = dr.NIppanKingaku21
        drOut.NNofuJotoWarigaku = dr.NIppanKingaku22
        drOut.NChukanNofuKanpuJotoWarigaku = dr.NIppanKingaku23
        drOut.NShohizeiChihoShohizeiGokeiZeigaku = dr.NIppanKingaku26
        ' Whichever branch ran, this single field carries the unscaled sales to the caller.
        drOut.NTokiKazeiUriagedaka = tokiKazeiUriage
        GetShzVR051ShinkokushoIppanData.C_ShzShohizeigaku.AddC_ShzShohizeigakuRow(drOut)
        dr = Nothing

    End Function
#End Region

#Region " 簡易 申告書D 消費税及び地方消費税の確定（又は中間）申告書（平成28年4月以降終了課税期間分） "
    ''' <summary>
    ''' 簡易 申告書D 消費税及び地方消費税の確定（又は中間）申告書（平成28年4月以降終了課税期間分）
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <param name="niwaritokureiKbn">2割特例区分</param>
    ''' <returns>データ</returns>
    ''' <remarks></remarks>
    Private Function GetShzVR051ShinkokushoKaniData(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal dataVersion As Integer, ByVal niwaritokureiKbn As Boolean) As CShzShohizeigakuData

        Dim ds As ShzVR051ShinkokushoKaniData
        Dim drFhyo6x As ShzVR051Fhyo6xData
        Dim dr As ShzVR051ShinkokushoKaniData.T_ShzVR051ShinkokushoKaniRow
        Dim dac As New ShzVR051ShinkokushoKaniDac
        Dim tokiKazeiUriage As Decimal = 0

        ' The same form dataset serves both the non-flag sales source below and the field copying
        ' after it.
        ds = dac.SelectInfo(jimushoID, naibuID, , , dataVersion)

        ' Flag True takes schedule 6x column 1C, the same source the Ippan builder for code 6
        ' uses.
        If niwaritokureiKbn Then
            ' 2割特例該当
            ' 取得元＝付表61号の様式の（６）
            drFhyo6x = New ShzVR051Fhyo6xDac().SelectInfo(jimushoID, naibuID, , , dataVersion)
            tokiKazeiUriage = drFhyo6x.T_ShzVR051Fhyo6x(0).Fhyo6Kingaku1C
        Else
            ' 2割特例非該当
            ' 取得元＝申告書（簡易28以降）の（15）
            tokiKazeiUriage = ds.T_ShzVR051ShinkokushoKani(0).KaniKingaku15
        End If


        ' The output object is created only after the sales source is resolved, so a failing
        ' schedule select returns nothing.
        GetShzVR051ShinkokushoKaniData = New CShzShohizeigakuData
        dr = ds.T_ShzVR051ShinkokushoKani(0)

        Dim drOut As CShzShohizeigakuData.C_ShzShohizeigakuRow = GetShzVR051ShinkokushoKaniData.C_ShzShohizeigaku.NewC_ShzShohizeigakuRow
        drOut.NShinkokushoKbn = dr.NShinkokushoKbn
        drOut.NFromKazeiKikan = dr.NFromKazeiKikan
        drOut.NToKazeiKikan = dr.NToKazeiKikan
        drOut.NFromChukanShinkokuKikan = dr.NFromChukanShinkokuKikan
        drOut.NToChukanShinkokuKikan = dr.NToChukanShinkokuKikan
        drOut.NKojoFusokuKanpuZeigaku = dr.NKaniKingaku8
        drOut.NSashihikiZeigaku = dr.NKaniKingaku9
        drOut.NChukanNofuZeigaku = dr.NKaniKingaku10
        drOut.NNofuZeigaku = dr.NKaniKingaku11
        drOut.NChukanNofuKanpuZeigaku = dr.NKaniKingaku12
        drOut.NKanpuJotoWarigaku = dr.NKaniKingaku19
        drOut.NChukanNofuJotoWarigaku = dr.NKaniKingaku21
        drOut.NNofuJotoWarigaku = dr.NKaniKingaku22
        drOut.NChukanNofuKanpuJotoWarigaku = dr.NKaniKingaku23
        drOut.NShohizeiChihoShohizeiGokeiZeigaku = dr.NKaniKingaku26
        ' Stored unscaled; GetShohizeigaku divides it by 1000 and rounds down after this builder
        ' returns.
        drOut.NTokiKazeiUriagedaka = tokiKazeiUriage
        GetShzVR051ShinkokushoKaniData.C_ShzShohizeigaku.AddC_ShzShohizeigakuRow(drOut)
        dr = Nothing

    End Function
#End Region

End Class
