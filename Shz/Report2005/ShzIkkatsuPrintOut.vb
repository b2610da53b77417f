Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.UI.ServiceGateway2005
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.UI2005


Public Class ShzIkkatsuPrintOut
    Implements IIkkatsuPrintOut

    ''' <summary>
    ''' Each constant's value is identical to its own name; the values are the keys handed to
    ''' PrintShijiDataInfo.Add in GetPrintShijiDataInfo, so renaming a value changes the key
    ''' registered there, while renaming only the constant does not.
    ''' </summary>
    Private Const ShzFuhyo2OutputEdit As String = "ShzFuhyo2OutputEdit"
    Private Const ShzFuhyo5OutputEdit As String = "ShzFuhyo5OutputEdit"
    Private Const ShzShinkokushoIppanOutputEdit As String = "ShzShinkokushoIppanOutputEdit"
    Private Const ShzShinkokushoKaniOutputEdit As String = "ShzShinkokushoKaniOutputEdit"
    Private Const ShzShireKojoMeisaiOutputEdit As String = "ShzShireKojoMeisaiOutputEdit"
    Private Const ShzShireKojoMeisaiHojinOutputEdit As String = "ShzShireKojoMeisaiHojinOutputEdit"
    Private Const ShzKanpuMeisaiOmoteOutputEdit As String = "ShzKanpuMeisaiOmoteOutputEdit"
    Private Const ShzKanpuMeisaiUraOutputEdit As String = "ShzKanpuMeisaiUraOutputEdit"
    Private Const Shz8PerFuhyo1OutputEdit As String = "Shz8PerFuhyo1OutputEdit"
    Private Const Shz8PerFuhyo2OutputEdit As String = "Shz8PerFuhyo2OutputEdit"
    Private Const Shz8PerFuhyo22OutputEdit As String = "Shz8PerFuhyo22OutputEdit"
    Private Const Shz8PerFuhyo4OutputEdit As String = "Shz8PerFuhyo4OutputEdit"
    Private Const Shz8PerFuhyo5OutputEdit As String = "Shz8PerFuhyo5OutputEdit"
    Private Const Shz8PerFuhyo521OutputEdit As String = "Shz8PerFuhyo521OutputEdit"
    Private Const Shz8PerFuhyo522OutputEdit As String = "Shz8PerFuhyo522OutputEdit"
    Private Const Shz8PerShinkokushoIppanOutputEdit As String = "Shz8PerShinkokushoIppanOutputEdit"
    Private Const Shz8PerShinkokushoKaniOutputEdit As String = "Shz8PerShinkokushoKaniOutputEdit"
    Private Const Shz6ShuFuhyo4OutputEdit As String = "Shz6ShuFuhyo4OutputEdit"
    Private Const Shz6ShuFuhyo5OutputEdit As String = "Shz6ShuFuhyo5OutputEdit"
    Private Const Shz6ShuFuhyo521OutputEdit As String = "Shz6ShuFuhyo521OutputEdit"
    Private Const Shz6ShuFuhyo522OutputEdit As String = "Shz6ShuFuhyo522OutputEdit"
    Private Const Shz6ShuShinkokushoIppanOutputEdit As String = "Shz6ShuShinkokushoIppanOutputEdit"
    Private Const Shz6ShuShinkokushoKaniOutputEdit As String = "Shz6ShuShinkokushoKaniOutputEdit"
    ''' <summary>
    ''' The V272, 10Per, VR030 and VR051 prefixes below mirror the prefixes of the typed datasets
    ''' and group names that CreateShohizeiGroupList selects for ShinkokushoYoshikiKbn "3" through
    ''' "6".
    ''' </summary>
    Private Const ShzV272Fuhyo1OutputEdit As String = "ShzV272Fuhyo1OutputEdit"
    Private Const ShzV272Fuhyo2OutputEdit As String = "ShzV272Fuhyo2OutputEdit"
    Private Const ShzV272Fuhyo22OutputEdit As String = "ShzV272Fuhyo22OutputEdit"
    Private Const ShzV272ShinkokushoIppanOutputEdit As String = "ShzV272ShinkokushoIppanOutputEdit"
    Private Const ShzV272TokuKazeiShiireOutputEdit As String = "ShzV272TokuKazeiShiireOutputEdit"
    Private Const ShzV272ShinkokushoKaniOutputEdit As String = "ShzV272ShinkokushoKaniOutputEdit"
    Private Const Shz10PerShinkokushoIppanOutputEdit As String = "Shz10PerShinkokushoIppanOutputEdit"
    Private Const Shz10PerShinkokushoKaniOutputEdit As String = "Shz10PerShinkokushoKaniOutputEdit"
    Private Const Shz10PerKazeihyojunOutputEdit As String = "Shz10PerKazeihyojunOutputEdit"
    Private Const Shz10PerFuhyo11IppanOutputEdit As String = "Shz10PerFuhyo11IppanOutputEdit"
    Private Const Shz10PerFuhyo12IppanOutputEdit As String = "Shz10PerFuhyo12IppanOutputEdit"
    Private Const Shz10PerFuhyo21IppanOutputEdit As String = "Shz10PerFuhyo21IppanOutputEdit"
    Private Const Shz10PerFuhyo22IppanOutputEdit As String = "Shz10PerFuhyo22IppanOutputEdit"
    Private Const Shz10PerFuhyo41KaniOutputEdit As String = "Shz10PerFuhyo41KaniOutputEdit"
    Private Const Shz10PerFuhyo42KaniOutputEdit As String = "Shz10PerFuhyo42KaniOutputEdit"
    Private Const Shz10PerFuhyo511KaniOutputEdit As String = "Shz10PerFuhyo511KaniOutputEdit"
    Private Const Shz10PerFuhyo512KaniOutputEdit As String = "Shz10PerFuhyo512KaniOutputEdit"
    Private Const Shz10PerFuhyo521KaniOutputEdit As String = "Shz10PerFuhyo521KaniOutputEdit"
    Private Const Shz10PerFuhyo522KaniOutputEdit As String = "Shz10PerFuhyo522KaniOutputEdit"
    Private Const Shz10PerT05x01xOutputEdit As String = "Shz10PerT05x01xOutputEdit"
    Private Const Shz10PerT05x02xOutputEdit As String = "Shz10PerT05x02xOutputEdit"
    Private Const Shz10PerT05x03xOutputEdit As String = "Shz10PerT05x03xOutputEdit"
    Private Const ShzVR030Fuhyo13IppanOutputEdit As String = "ShzVR030Fuhyo13IppanOutputEdit"
    Private Const ShzVR030Fuhyo21IppanOutputEdit As String = "ShzVR030Fuhyo21IppanOutputEdit"
    Private Const ShzVR030Fuhyo22IppanOutputEdit As String = "ShzVR030Fuhyo22IppanOutputEdit"
    Private Const ShzVR030Fuhyo23IppanOutputEdit As String = "ShzVR030Fuhyo23IppanOutputEdit"
    Private Const ShzVR030Fuhyo43KaniOutputEdit As String = "ShzVR030Fuhyo43KaniOutputEdit"
    Private Const ShzVR030Fuhyo531KaniOutputEdit As String = "ShzVR030Fuhyo531KaniOutputEdit"
    Private Const ShzVR030Fuhyo532KaniOutputEdit As String = "ShzVR030Fuhyo532KaniOutputEdit"
    Private Const ShzVR051ShinkokushoIppanOutputEdit As String = "ShzVR051ShinkokushoIppanOutputEdit"
    Private Const ShzVR051ShinkokushoKaniOutputEdit As String = "ShzVR051ShinkokushoKaniOutputEdit"
    Private Const ShzVR051Fuhyo21IppanOutputEdit As String = "ShzVR051Fuhyo21IppanOutputEdit"
    Private Const ShzVR051Fuhyo22IppanOutputEdit As String = "ShzVR051Fuhyo22IppanOutputEdit"
    Private Const ShzVR051Fuhyo23IppanOutputEdit As String = "ShzVR051Fuhyo23IppanOutputEdit"
    Private Const ShzVR051Fuhyo6OutputEdit As String = "ShzVR051Fuhyo6OutputEdit"


    ''' <summary>
    ''' 一括印刷処分の税区分に基づいてグループ分けするリストを返す
    ''' </summary>
    ''' <param name="UserContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetGroupList( _
                        ByVal UserContext As Framework.Data.UserContextData) As String() Implements Framework.Report.Engine.IIkkatsuPrintOut.GetGroupList

        ' The DataSet returned here is used twice: once merged into a typed view for the
        ' sub-system check, and then passed whole to CreateShohizeiGroupList, which merges it
        ' again into each typed dataset it needs.
        Dim logic As New ShzIkkatsuPrintOutLogicGW
        Dim shzDs As DataSet = logic.GetData(UserContext)

        ' 諸税処理区分取得
        Dim shorikbnData As New ShzKomonsakiShoriKbnData
        ' Merging gives typed access to the M_CmmKomonsakiShoriKbn rows contained in shzDs.
        shorikbnData.Merge(shzDs)

        ' Starts empty so that a client with no qualifying processing row yields a zero-length
        ' array rather than Nothing.
        Dim GroupList As New ArrayList

        ' The loop stops at the first row whose SubSystemID is exactly "Shz" (case-sensitive) and
        ' whose SubSystemUseFlg converts to True; such a row replaces GroupList with the computed
        ' list. "Shz" rows whose flag is False are passed over and the search continues, and rows
        ' for other sub-systems never trigger grouping.
        For Each foundRow As ShzKomonsakiShoriKbnData.M_CmmKomonsakiShoriKbnRow In shorikbnData.M_CmmKomonsakiShoriKbn.Rows
            If foundRow.SubSystemID.Equals("Shz") Then
                ' The flag is read by column name and converted with NBool rather than through a
                ' typed property.
                If NBool(foundRow("SubSystemUseFlg")) Then
                    GroupList = CreateShohizeiGroupList(shzDs)
                    Exit For
                End If

            End If
        Next

        ' ArrayList.ToArray with the String type yields a typed String array; an empty list gives
        ' an array of length zero.
        Return CType(GroupList.ToArray(GetType(String)), String())

    End Function


    ''' <summary>
    ''' 一括印刷処分の対象となるグループ名と印刷対象のペアを返す
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetPrintShijiDataInfo( _
                        ByVal UserContext As Framework.Data.UserContextData _
                        , ByVal GroupList() As String _
                        , ByVal DataFolder As ArrayList) As Framework.Report.Engine.PrintShijiDataInfo Implements Framework.Report.Engine.IIkkatsuPrintOut.GetPrintShijiDataInfo


        ' Stays "0" when DataFolder holds fewer than five entries; it is passed to
        ' ShzUICommon.GetOutputMyNumber below in either case.
        Dim ShzJigyoNendoKbn As String = "0"
        Dim PrintShijiDataInfo As New Framework.Report.Engine.PrintShijiDataInfo
        Dim shzReportDataHolder As New ShzReportDataHolderData

        ' DataFolder is read by position: index 0 is the year number turned into a string by
        ' DateUtil.GetJapaneseYearString, 1 the month, 2 the day, 3 the value kept in
        ' ShzJigyoNendoKbn and 4 the era. With four or fewer entries none of them is read and the
        ' Teishutsu fields keep the holder's defaults; entries past index 4 are ignored.
        If DataFolder.Count >= 5 Then

            Dim dateUtil As New DateUtil

            shzReportDataHolder.TeishutsuEra = NStr(DataFolder(4))
            ' NInt converts the entry before it reaches GetJapaneseYearString, so the first entry
            ' must convert to an integer year.
            shzReportDataHolder.TeishutsuYear = dateUtil.GetJapaneseYearString(NInt(DataFolder(0)))
            shzReportDataHolder.TeishutsuMonth = NStr(DataFolder(1))
            shzReportDataHolder.TeishutsuDay = NStr(DataFolder(2))

            ShzJigyoNendoKbn = NStr(DataFolder(3))

        End If

        Dim Dst As New DataSet

        Dim logic As New ShzTeiOutBusinessLogicGW

        ' Dst comes from a different gateway than the one GetGroupList uses, and this one DataSet
        ' is shared by every Add below. The holder's MyNumber is filled from Dst's
        ' M_CmmKomonsakiInfo table and the result of ShzUICommon.CheckOutputHojinNumber before the
        ' first Add, so it is already set whichever way Add keeps the holder.
        Dst = logic.GetData(UserContext).ShzTeiOutData

        'マイナンバーのセット
        shzReportDataHolder.MyNumber = ShzUICommon.GetOutputMyNumber(UserContext, ShzJigyoNendoKbn, Dst.Tables("M_CmmKomonsakiInfo"), ShzUICommon.CheckOutputHojinNumber(Dst))

        ' 一般申告書
        PrintShijiDataInfo.Add(ShzShinkokushoIppanOutputEdit, Dst, shzReportDataHolder)
        ' Every output edit is registered here with no condition and with the same Dst and holder,
        ' so this method does no filtering and its list is the same for every client.
        PrintShijiDataInfo.Add(Shz8PerShinkokushoIppanOutputEdit, Dst, shzReportDataHolder)
        PrintShijiDataInfo.Add(Shz6ShuShinkokushoIppanOutputEdit, Dst, shzReportDataHolder)
        PrintShijiDataInfo.Add(ShzV272ShinkokushoIppanOutputEdit, Dst, shzReportDataHolder)
        PrintShijiDataInfo.Add(Shz10PerShinkokushoIppanOutputEdit, Dst, shzReportDataHolder)
        PrintShijiDataInfo.Add(ShzVR051ShinkokushoIppanOutputEdit, Dst, shzReportDataHolder)

        ' 簡易課税用申告書
        PrintShijiDataInfo.Add(ShzShinkokushoKaniOutputEdit, Dst, shzReportDataHolder)
        ' Same pattern for the Kani-named edits, one per style prefix, in the same prefix order as
        ' the Ippan block above.
        PrintShijiDataInfo.Add(Shz8PerShinkokushoKaniOutputEdit, Dst, shzReportDataHolder)
        PrintShijiDataInfo.Add(Shz6ShuShinkokushoKaniOutputEdit, Dst, shzReportDataHolder)
        PrintShijiDataInfo.Add(ShzV272ShinkokushoKaniOutputEdit, Dst, shzReportDataHolder)
        PrintShijiDataInfo.Add(Shz10PerShinkokushoKaniOutputEdit, Dst, shzReportDataHolder)
        PrintShijiDataInfo.Add(ShzVR051ShinkokushoKaniOutputEdit, Dst, shzReportDataHolder)

        '特定課税仕入に係る支払額の対価の額の計算書 
        PrintShijiDataInfo.Add(ShzV272TokuKazeiShiireOutputEdit, Dst, shzReportDataHolder)

        ' 10%税率用課税標準計算表
        PrintShijiDataInfo.Add(Shz10PerKazeihyojunOutputEdit, Dst, shzReportDataHolder)

        ' 付表１ 
        PrintShijiDataInfo.Add(Shz8PerFuhyo1OutputEdit, Dst, shzReportDataHolder)
        ' The Fuhyo1-named edits are added in prefix order, 8Per, V272, 10Per, then VR030.
        PrintShijiDataInfo.Add(ShzV272Fuhyo1OutputEdit, Dst, shzReportDataHolder)
        PrintShijiDataInfo.Add(Shz10PerFuhyo11IppanOutputEdit, Dst, shzReportDataHolder)
        PrintShijiDataInfo.Add(Shz10PerFuhyo12IppanOutputEdit, Dst, shzReportDataHolder)
        PrintShijiDataInfo.Add(ShzVR030Fuhyo13IppanOutputEdit, Dst, shzReportDataHolder)

        ' 付表２ 一般
        PrintShijiDataInfo.Add(ShzFuhyo2OutputEdit, Dst, shzReportDataHolder)
        ' Fuhyo2-family edits for the Ippan side; the VR051 ones follow after a blank line but are
        ' registered in the same way.
        PrintShijiDataInfo.Add(Shz8PerFuhyo2OutputEdit, Dst, shzReportDataHolder)
        PrintShijiDataInfo.Add(ShzV272Fuhyo2OutputEdit, Dst, shzReportDataHolder)
        PrintShijiDataInfo.Add(Shz8PerFuhyo22OutputEdit, Dst, shzReportDataHolder)
        PrintShijiDataInfo.Add(ShzV272Fuhyo22OutputEdit, Dst, shzReportDataHolder)
        PrintShijiDataInfo.Add(Shz10PerFuhyo21IppanOutputEdit, Dst, shzReportDataHolder)
        PrintShijiDataInfo.Add(Shz10PerFuhyo22IppanOutputEdit, Dst, shzReportDataHolder)
        PrintShijiDataInfo.Add(ShzVR030Fuhyo21IppanOutputEdit, Dst, shzReportDataHolder)
        PrintShijiDataInfo.Add(ShzVR030Fuhyo22IppanOutputEdit, Dst, shzReportDataHolder)
        PrintShijiDataInfo.Add(ShzVR030Fuhyo23IppanOutputEdit, Dst, shzReportDataHolder)

        ' VR051 Fuhyo2 edits, registered with the same Dst and holder as all the others.
        PrintShijiDataInfo.Add(ShzVR051Fuhyo21IppanOutputEdit, Dst, shzReportDataHolder)
        PrintShijiDataInfo.Add(ShzVR051Fuhyo22IppanOutputEdit, Dst, shzReportDataHolder)
        PrintShijiDataInfo.Add(ShzVR051Fuhyo23IppanOutputEdit, Dst, shzReportDataHolder)

        ' 付表４ 簡易
        PrintShijiDataInfo.Add(Shz8PerFuhyo4OutputEdit, Dst, shzReportDataHolder)
        ' Fuhyo4-family edits for the Kani side, in prefix order.
        PrintShijiDataInfo.Add(Shz6ShuFuhyo4OutputEdit, Dst, shzReportDataHolder)
        PrintShijiDataInfo.Add(Shz10PerFuhyo41KaniOutputEdit, Dst, shzReportDataHolder)
        PrintShijiDataInfo.Add(Shz10PerFuhyo42KaniOutputEdit, Dst, shzReportDataHolder)
        PrintShijiDataInfo.Add(ShzVR030Fuhyo43KaniOutputEdit, Dst, shzReportDataHolder)

        ' 付表５ 簡易
        PrintShijiDataInfo.Add(ShzFuhyo5OutputEdit, Dst, shzReportDataHolder)
        ' Fuhyo5-family edits, including the 521/522 and 511/512 variants, in prefix order.
        PrintShijiDataInfo.Add(Shz8PerFuhyo5OutputEdit, Dst, shzReportDataHolder)
        PrintShijiDataInfo.Add(Shz6ShuFuhyo5OutputEdit, Dst, shzReportDataHolder)
        PrintShijiDataInfo.Add(Shz8PerFuhyo521OutputEdit, Dst, shzReportDataHolder)
        PrintShijiDataInfo.Add(Shz6ShuFuhyo521OutputEdit, Dst, shzReportDataHolder)
        PrintShijiDataInfo.Add(Shz8PerFuhyo522OutputEdit, Dst, shzReportDataHolder)
        PrintShijiDataInfo.Add(Shz6ShuFuhyo522OutputEdit, Dst, shzReportDataHolder)
        PrintShijiDataInfo.Add(Shz10PerFuhyo511KaniOutputEdit, Dst, shzReportDataHolder)
        PrintShijiDataInfo.Add(Shz10PerFuhyo512KaniOutputEdit, Dst, shzReportDataHolder)
        PrintShijiDataInfo.Add(Shz10PerFuhyo521KaniOutputEdit, Dst, shzReportDataHolder)
        PrintShijiDataInfo.Add(Shz10PerFuhyo522KaniOutputEdit, Dst, shzReportDataHolder)
        PrintShijiDataInfo.Add(ShzVR030Fuhyo531KaniOutputEdit, Dst, shzReportDataHolder)
        PrintShijiDataInfo.Add(ShzVR030Fuhyo532KaniOutputEdit, Dst, shzReportDataHolder)

        ' Fuhyo6 edit for the VR051 style, matching the "ShzVR051F6" group chosen in
        ' CreateShohizeiGroupList when NiwaritokureiKbn is True.
        PrintShijiDataInfo.Add(ShzVR051Fuhyo6OutputEdit, Dst, shzReportDataHolder)

        '仕入控除税額の計算明細書
        PrintShijiDataInfo.Add(ShzShireKojoMeisaiOutputEdit, Dst, shzReportDataHolder)
        ' The Meisai and Hojin variants and the three T05x edits are registered together in one
        ' block.
        PrintShijiDataInfo.Add(ShzShireKojoMeisaiHojinOutputEdit, Dst, shzReportDataHolder)
        PrintShijiDataInfo.Add(Shz10PerT05x01xOutputEdit, Dst, shzReportDataHolder)
        PrintShijiDataInfo.Add(Shz10PerT05x02xOutputEdit, Dst, shzReportDataHolder)
        PrintShijiDataInfo.Add(Shz10PerT05x03xOutputEdit, Dst, shzReportDataHolder)

        ' 還付税額計算書
        PrintShijiDataInfo.Add(ShzKanpuMeisaiOmoteOutputEdit, Dst, shzReportDataHolder)
        ' Front and back (Omote/Ura) edits are registered as a pair, matching how
        ' CreateShohizeiGroupList always adds "ShzKanpuOmote" and "ShzKanpuUra" together.
        PrintShijiDataInfo.Add(ShzKanpuMeisaiUraOutputEdit, Dst, shzReportDataHolder)

        ' The returned object holds one entry per Add call above, each naming an output edit
        ' together with the shared data.
        Return PrintShijiDataInfo

    End Function

    ''' <summary>
    ''' 消費税のグループ分け処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CreateShohizeiGroupList(ByVal CmmDataDS As DataSet) As ArrayList

        ' Group names are appended in the order the branches below reach them, so the order of Add
        ' calls fixes the order of the returned list.
        Dim GroupList As New ArrayList

        Dim CMModoriDS As New ShzKomonsakiInfoData
        ' Each typed dataset is filled by merging the whole CmmDataDS and then only its row 0 is
        ' read, so row 0 of each table is treated as the current client's data.
        CMModoriDS.Merge(CmmDataDS)

        ' Any of the six required tables being empty ends grouping with an empty list, even when
        ' the selected ShinkokushoYoshikiKbn would never read that table; for example, with style
        ' "0" and an empty T_ShzVR051ShinkokushoIppan table no groups are returned at all.
        If CMModoriDS.M_CmmKomonsakiInfo.Count = 0 Then
            Return GroupList
        End If

        Dim CMModoriRow As ShzKomonsakiInfoData.M_CmmKomonsakiInfoRow = CMModoriDS.M_CmmKomonsakiInfo(0)


        Dim ShinkokushoIppanDS As New ShzShinkokushoIppanData
        ShinkokushoIppanDS.Merge(CmmDataDS)
        ' Same early exit for the ShinkokushoIppan table, whose IppanKingaku8 decides the extra
        ' groups in style "0".
        If ShinkokushoIppanDS.T_ShzShinkokushoIppan.Count = 0 Then
            Return GroupList
        End If
        Dim ShinkokushoIppanRow As ShzShinkokushoIppanData.T_ShzShinkokushoIppanRow = ShinkokushoIppanDS.T_ShzShinkokushoIppan(0)


        Dim Shinkokusho8perIppanDS As New Shz8perShinkokushoIppanData
        Shinkokusho8perIppanDS.Merge(CmmDataDS)
        ' The 8per row supplies the amount checked for styles "1" and "2".
        If Shinkokusho8perIppanDS.T_Shz8perShinkokushoIppan.Count = 0 Then
            Return GroupList
        End If
        Dim Shinkokusho8perIppanRow As Shz8perShinkokushoIppanData.T_Shz8perShinkokushoIppanRow = Shinkokusho8perIppanDS.T_Shz8perShinkokushoIppan(0)


        Dim ShinkokushoV272IppanDS As New ShzV272ShinkokushoIppanData
        ShinkokushoV272IppanDS.Merge(CmmDataDS)
        ' The V272 row supplies the amount checked for style "3".
        If ShinkokushoV272IppanDS.T_ShzV272ShinkokushoIppan.Count = 0 Then
            Return GroupList
        End If
        Dim ShinkokushoV272IppanRow As ShzV272ShinkokushoIppanData.T_ShzV272ShinkokushoIppanRow = ShinkokushoV272IppanDS.T_ShzV272ShinkokushoIppan(0)


        Dim Shinkokusho10perIppanDS As New Shz10PerShinkokushoIppanData
        Shinkokusho10perIppanDS.Merge(CmmDataDS)
        ' The 10Per row supplies the amount checked for styles "4" and "5".
        If Shinkokusho10perIppanDS.T_Shz10PerShinkokushoIppan.Count = 0 Then
            Return GroupList
        End If
        Dim Shinkokusho10perIppanRow As Shz10PerShinkokushoIppanData.T_Shz10PerShinkokushoIppanRow = Shinkokusho10perIppanDS.T_Shz10PerShinkokushoIppan(0)


        Dim ShinkokushoVR051IppanDS As New ShzVR051ShinkokushoIppanData
        ShinkokushoVR051IppanDS.Merge(CmmDataDS)
        ' The VR051 row supplies the amount checked for style "6".
        If ShinkokushoVR051IppanDS.T_ShzVR051ShinkokushoIppan.Count = 0 Then
            Return GroupList
        End If
        Dim ShinkokushoVR051IppanRow As ShzVR051ShinkokushoIppanData.T_ShzVR051ShinkokushoIppanRow = ShinkokushoVR051IppanDS.T_ShzVR051ShinkokushoIppan(0)



        ' 諸税処理区分取得
        Dim shorikbnDS As New ShzKomonsakiShoriKbnData
        shorikbnDS.Merge(CmmDataDS)
        ' Unlike the tables above, no row count is checked here or for T_ShzBase, so indexing row
        ' 0 of an empty table throws. GetGroupList only calls this method after finding a row in
        ' M_CmmKomonsakiShoriKbn, but row 0 read here need not be the "Shz" row that triggered the
        ' call.
        Dim shorikbnRow As ShzKomonsakiShoriKbnData.M_CmmKomonsakiShoriKbnRow = shorikbnDS.M_CmmKomonsakiShoriKbn(0)


        Dim ShzBaseDS As New ShzBaseData
        ShzBaseDS.Merge(CmmDataDS)
        ' ShzBaseRow carries the style flags (ShinkokushoYoshikiKbn, FuhyoYoshikiKbn,
        ' KanpuYoshikiKbn, NiwaritokureiKbn, KeigenTokurei5_*Kbn, TokuKazeiShiireKbn) that every
        ' branch below reads.
        Dim ShzBaseRow As ShzBaseData.T_ShzBaseRow = ShzBaseDS.T_ShzBase(0)

        '----------------------------------------------------------
        Dim strKazeiKbn As String '課税区分(1:課税 2:免税)
        ' blnHojinKojinKbn and decIppanKingaku8 are read only in the style "0" branch.
        Dim blnHojinKojinKbn As Boolean  '法人個人区分(1=法人)
        Dim decIppanKingaku8 As Decimal ' 内訳書の一般控除対象限度額の8%適用分の金額
        ' Used only in styles "4", "5" and "6", where it adds the refund pair regardless of the
        ' amount check.
        Dim blnKanpuOutputKbn As Boolean

        ' These four values go through NStr, NBool and NDec, while the later branches read
        ' CMModoriRow.KazeiKbn and the IppanKingaku8 of their own form row through typed
        ' properties.
        strKazeiKbn = NStr(CMModoriRow!KazeiKbn)
        blnHojinKojinKbn = NBool(CMModoriRow!HojinKojinKbn)
        decIppanKingaku8 = NDec(ShinkokushoIppanRow!IppanKingaku8)
        blnKanpuOutputKbn = NBool(ShzBaseRow!KanpuOutputKbn)

        '申告書（一般・旧様式）のグループ追加
        If ShzBaseRow.ShinkokushoYoshikiKbn.Equals("0") Then

            ' 課税区分が免税の場合
            If strKazeiKbn = "1" Then
                ' KazeiKbn "1" gets the Kani-side pair; any other value gets the Ippan-side pair
                ' plus, when the amount is positive, detail or refund groups. Example: KazeiKbn
                ' "2", IppanKingaku8 1000, KanpuYoshikiKbn "0", HojinKojinKbn True gives ShzSinI,
                ' ShzFh2, ShzShi.
                GroupList.Add("ShzSinK")
                GroupList.Add("ShzFh5")
            Else
                GroupList.Add("ShzSinI")
                GroupList.Add("ShzFh2")

                ' A zero or negative amount adds nothing beyond ShzSinI and ShzFh2.
                If decIppanKingaku8 > 0 Then
                    If ShzBaseRow.KanpuYoshikiKbn = "0" Then
                        ' When KanpuYoshikiKbn is "0", True picks "ShzShi" and False picks
                        ' "ShzShiH"; any other KanpuYoshikiKbn value adds the refund pair instead.
                        If blnHojinKojinKbn = True Then
                            GroupList.Add("ShzShi")
                        Else
                            GroupList.Add("ShzShiH")
                        End If
                    Else
                        GroupList.Add("ShzKanpuOmote")
                        GroupList.Add("ShzKanpuUra")


                    End If
                End If

            End If

        ElseIf ShzBaseRow.ShinkokushoYoshikiKbn.Equals("1") Then

            ' 課税区分が免税の場合
            If CMModoriRow.KazeiKbn = "1" Then
                ' In styles "1" and "2" the Fuhyo test is "0" versus everything else, so any
                ' FuhyoYoshikiKbn other than "0" takes the second sheet set.
                GroupList.Add("Shz8PerShinK")

                If ShzBaseRow.FuhyoYoshikiKbn = "0" Then
                    ' 付表形式区分が一般･旧様式
                    GroupList.Add("Shz8PerFh5")

                Else
                    ' 付表形式区分が簡易･5種類みなし旧様式
                    GroupList.Add("Shz8PerFh4")
                    GroupList.Add("Shz8PerFh52P1")
                    GroupList.Add("Shz8PerFh52P2")

                End If

            Else
                ' For KazeiKbn other than "1", the refund pair depends only on the 8per row's
                ' IppanKingaku8 being above zero; style "1" does not consult KanpuYoshikiKbn or
                ' blnKanpuOutputKbn.
                GroupList.Add("Shz8PerShinI")
                If ShzBaseRow.FuhyoYoshikiKbn = "0" Then
                    ' 付表形式区分が一般･旧様式
                    GroupList.Add("Shz8PerFh2")

                Else
                    ' 付表形式区分が簡易･5種類みなし旧様式
                    GroupList.Add("Shz8PerFh1")
                    GroupList.Add("Shz8PerFh22")

                End If

                ' Example: IppanKingaku8 0 adds no refund groups; IppanKingaku8 1 adds both.
                If Shinkokusho8perIppanRow.IppanKingaku8 > 0 Then
                    GroupList.Add("ShzKanpuOmote")
                    GroupList.Add("ShzKanpuUra")
                End If
            End If


        ElseIf ShzBaseRow.ShinkokushoYoshikiKbn.Equals("2") Then

            ' 課税区分が免税の場合
            If CMModoriRow.KazeiKbn = "1" Then
                ' Style "2" uses Shz6Shu names on the KazeiKbn "1" side, but its other side reuses
                ' the Shz8Per group names and the 8per row's amount, giving the same groups as
                ' style "1" there apart from the Shin group.
                GroupList.Add("Shz6ShuShinK")

                If ShzBaseRow.FuhyoYoshikiKbn.Equals("0") Then
                    ' 付表形式区分が一般･旧様式
                    GroupList.Add("Shz6ShuFh5")

                Else
                    ' 付表形式区分が簡易･5種類みなし旧様式
                    GroupList.Add("Shz6ShuFh4")
                    GroupList.Add("Shz6ShuFh52P1")
                    GroupList.Add("Shz6ShuFh52P2")

                End If

            Else
                GroupList.Add("Shz6ShuShinI")
                If ShzBaseRow.FuhyoYoshikiKbn.Equals("0") Then
                    ' 付表形式区分が一般･旧様式
                    GroupList.Add("Shz8PerFh2")

                Else
                    ' 付表形式区分が簡易･5種類みなし旧様式
                    GroupList.Add("Shz8PerFh1")
                    GroupList.Add("Shz8PerFh22")

                End If

                ' Reads the 8per row, not a separate style "2" row.
                If Shinkokusho8perIppanRow.IppanKingaku8 > 0 Then
                    GroupList.Add("ShzKanpuOmote")
                    GroupList.Add("ShzKanpuUra")
                End If
            End If

        ElseIf ShzBaseRow.ShinkokushoYoshikiKbn.Equals("3") Then

            ' 課税区分が免税の場合
            If CMModoriRow.KazeiKbn.Equals("1") Then
                ' Style "3" adds Fuhyo groups only for FuhyoYoshikiKbn "0" or "1"; any other value
                ' leaves just the Shin group, and on this side it reuses the Shz6Shu Fuhyo group
                ' names.
                GroupList.Add("ShzV272ShinK")
                If ShzBaseRow.FuhyoYoshikiKbn.Equals("0") Then
                    ' 付表形式区分が一般･旧様式
                    GroupList.Add("Shz6ShuFh5")

                ElseIf ShzBaseRow.FuhyoYoshikiKbn.Equals("1") Then
                    ' 付表形式区分が簡易･5種類みなし旧様式
                    GroupList.Add("Shz6ShuFh4")
                    GroupList.Add("Shz6ShuFh52P1")
                    GroupList.Add("Shz6ShuFh52P2")

                End If

            Else
                GroupList.Add("ShzV272ShinI")
                ' 特例税額控除、控除過小調整額、特定課税仕入支払額の合計額がある場合
                If ShzBaseRow.TokuKazeiShiireKbn = True Then
                    GroupList.Add("ShzV272TokuKazei")
                End If
                If ShzBaseRow.FuhyoYoshikiKbn.Equals("0") Then
                    ' 付表形式区分が一般･旧様式
                    GroupList.Add("ShzV272Fh2")

                ElseIf ShzBaseRow.FuhyoYoshikiKbn.Equals("1") Then
                    ' 付表形式区分が簡易･5種類みなし旧様式
                    GroupList.Add("ShzV272Fh1")
                    GroupList.Add("ShzV272Fh22")

                End If

                ' The refund pair here depends on the V272 row's IppanKingaku8 alone.
                If ShinkokushoV272IppanRow.IppanKingaku8 > 0 Then
                    GroupList.Add("ShzKanpuOmote")
                    GroupList.Add("ShzKanpuUra")
                End If
            End If

        ElseIf ShzBaseRow.ShinkokushoYoshikiKbn.Equals("4") Then

            ' 課税区分が免税の場合
            If CMModoriRow.KazeiKbn.Equals("1") Then
                ' Style "4", KazeiKbn "1": ShinK, KazeiH, F41, F51P1 and F51P2 are always added;
                ' F42 and the F52 pair depend on the amount checks below.
                GroupList.Add("Shz10PerShinK")
                GroupList.Add("Shz10PerKazeiH")
                GroupList.Add("Shz10PerF41")

                ' 付表４（旧様式）－２  端数処理の選択あり
                If CheckFuhyoOutPut(CmmDataDS, 4) Then
                    GroupList.Add("Shz10PerF42")
                End If

                GroupList.Add("Shz10PerF51P1")
                GroupList.Add("Shz10PerF51P2")

                ' 付表５（旧様式）－２  端数処理有り
                If CheckFuhyoOutPut(CmmDataDS, 5) Then
                    GroupList.Add("Shz10PerF52P1")
                    GroupList.Add("Shz10PerF52P2")
                End If

                ' Both N-prefixed columns must be non-null before FromJigyoNendo and ToJigyoNendo
                ' are compared. The test is an overlap: it holds when the period starts on or
                ' before the later fixed cutoff and ends on or after the earlier one, so a period
                ' that only touches the window by one day still qualifies.
                If Not IsDBNull(shorikbnRow.NFromJigyoNendo) AndAlso _
                   Not IsDBNull(shorikbnRow.NToJigyoNendo) Then
                    ' 事業年度が令和元年10月1日から令和5年9月30日までの期間にかかる場合
                    If shorikbnRow.FromJigyoNendo <= New Date(2023, 9, 30) AndAlso _
                       shorikbnRow.ToJigyoNendo >= New Date(2019, 10, 1) Then
                        ' 経過措置の適用有が「する」の場合
                        If ShzBaseRow.KeigenTokurei5_1Kbn = True Then
                            ' On the KazeiKbn "1" side only KeigenTokurei5_1Kbn is consulted;
                            ' Tokurei2 and Tokurei3 are added only on the other side.
                            GroupList.Add("Shz10PerTokurei1")
                        End If
                    End If
                End If

            Else
                ' Style "4", other KazeiKbn: the optional F12 and F22 sheets depend on amounts in
                ' their own tables, checked through CheckFuhyoOutPut with targets 1 and 2.
                GroupList.Add("Shz10PerShinI")
                GroupList.Add("Shz10PerKazeiH")
                GroupList.Add("Shz10PerF11")

                ' 付表１（旧様式）－２  端数処理の選択あり
                If CheckFuhyoOutPut(CmmDataDS, 1) Then
                    GroupList.Add("Shz10PerF12")
                End If

                GroupList.Add("Shz10PerF21")

                ' 付表２（旧様式）－２  端数処理の選択あり
                If CheckFuhyoOutPut(CmmDataDS, 2) Then
                    GroupList.Add("Shz10PerF22")
                End If

                ' Two windows are tested independently: the wider one governs Tokurei1 and
                ' Tokurei2, and the narrower one, ending earlier, governs Tokurei3. A period
                ' inside both windows with all three flags True gets all three groups, in the
                ' order 1, 2, 3.
                If Not IsDBNull(shorikbnRow.NFromJigyoNendo) AndAlso _
                   Not IsDBNull(shorikbnRow.NToJigyoNendo) Then
                    ' 事業年度が令和元年10月1日から令和5年9月30日までの期間にかかる場合
                    If shorikbnRow.FromJigyoNendo <= New Date(2023, 9, 30) AndAlso _
                       shorikbnRow.ToJigyoNendo >= New Date(2019, 10, 1) Then
                        ' 経過措置の適用有が「する」の場合
                        If ShzBaseRow.KeigenTokurei5_1Kbn = True Then
                            GroupList.Add("Shz10PerTokurei1")
                        End If
                        If ShzBaseRow.KeigenTokurei5_2Kbn = True Then
                            GroupList.Add("Shz10PerTokurei2")
                        End If
                    End If

                    ' 事業年度が令和元年10月1日から令和2年9月30日までの期間にかかる場合
                    If shorikbnRow.FromJigyoNendo <= New Date(2020, 9, 30) AndAlso _
                       shorikbnRow.ToJigyoNendo >= New Date(2019, 10, 1) Then
                        ' 経過措置の適用有が「する」の場合
                        If ShzBaseRow.KeigenTokurei5_3Kbn = True Then
                            GroupList.Add("Shz10PerTokurei3")
                        End If
                    End If
                End If


                ' 課税区分が課税の場合
                ''申告書４（一般）：還付金額が表示される場合、
                ''又は(それ以外で)申告書４（一般）：第１種事業の控除額(＋)が０より大きい
                If blnKanpuOutputKbn = True OrElse Shinkokusho10perIppanRow.IppanKingaku8 > 0 Then
                    ' Either blnKanpuOutputKbn being True or the 10Per row's IppanKingaku8 being
                    ' above zero adds both refund groups; for example KanpuOutputKbn False with
                    ' IppanKingaku8 0 adds neither.
                    GroupList.Add("ShzKanpuOmote")
                    GroupList.Add("ShzKanpuUra")
                End If
            End If

        ElseIf ShzBaseRow.ShinkokushoYoshikiKbn.Equals("5") Then

            ' 課税区分が免税の場合
            If CMModoriRow.KazeiKbn.Equals("1") Then
                ' Style "5", KazeiKbn "1": FuhyoYoshikiKbn "0" adds the VR030 Kani groups with no
                ' amount checks, "1" adds the 10Per groups with the same checks as style "4", and
                ' any other value adds no form groups here.
                If ShzBaseRow.FuhyoYoshikiKbn.Equals("0") Then
                    GroupList.Add("Shz10PerShinK")
                    GroupList.Add("Shz10PerKazeiH")
                    GroupList.Add("ShzVR030F43")

                    GroupList.Add("ShzVR030F53P1")
                    GroupList.Add("ShzVR030F53P2")

                ElseIf ShzBaseRow.FuhyoYoshikiKbn.Equals("1") Then
                    GroupList.Add("Shz10PerShinK")
                    GroupList.Add("Shz10PerKazeiH")

                    GroupList.Add("Shz10PerF41")
                    ' 付表４（旧様式）－２  端数処理の選択あり
                    If CheckFuhyoOutPut(CmmDataDS, 4) Then
                        GroupList.Add("Shz10PerF42")
                    End If

                    GroupList.Add("Shz10PerF51P1")
                    GroupList.Add("Shz10PerF51P2")

                    ' 付表５（旧様式）－２  端数処理有り
                    If CheckFuhyoOutPut(CmmDataDS, 5) Then
                        GroupList.Add("Shz10PerF52P1")
                        GroupList.Add("Shz10PerF52P2")
                    End If

                End If

                ' This date check sits outside the FuhyoYoshikiKbn branch, so "Shz10PerTokurei1"
                ' can be added even when FuhyoYoshikiKbn is neither "0" nor "1" and no Shin group
                ' was added.
                If Not IsDBNull(shorikbnRow.NFromJigyoNendo) AndAlso _
                   Not IsDBNull(shorikbnRow.NToJigyoNendo) Then
                    ' 事業年度が令和元年10月1日から令和5年9月30日までの期間にかかる場合
                    If shorikbnRow.FromJigyoNendo <= New Date(2023, 9, 30) AndAlso _
                       shorikbnRow.ToJigyoNendo >= New Date(2019, 10, 1) Then
                        ' 経過措置の適用有が「する」の場合
                        If ShzBaseRow.KeigenTokurei5_1Kbn = True Then
                            GroupList.Add("Shz10PerTokurei1")
                        End If
                    End If
                End If

            Else
                ''付表３（旧様式）２（５種）以外
                If ShzBaseRow.FuhyoYoshikiKbn.Equals("0") Then
                    ' FuhyoYoshikiKbn "0" gives a fixed set ending with "ShzVR030F23"; "1" mixes
                    ' 10Per Fuhyo1 groups with VR030 Fuhyo2 groups.
                    GroupList.Add("Shz10PerShinI")
                    GroupList.Add("Shz10PerKazeiH")
                    GroupList.Add("ShzVR030F13")

                    GroupList.Add("ShzVR030F23")

                ElseIf ShzBaseRow.FuhyoYoshikiKbn.Equals("1") Then
                    GroupList.Add("Shz10PerShinI")
                    GroupList.Add("Shz10PerKazeiH")

                    GroupList.Add("Shz10PerF11")
                    ' 付表１（旧様式）－２  端数処理の選択あり
                    If CheckFuhyoOutPut(CmmDataDS, 1) Then
                        GroupList.Add("Shz10PerF12")
                    End If

                    GroupList.Add("ShzVR030F21")
                    'VR30 端数処理３ー２のデータ存在する
                    If CheckVR030FuhyoOutPut(CmmDataDS) = True Then
                        GroupList.Add("ShzVR030F22")
                    End If

                End If

                ' Same two-window rule as style "4" on this side: Tokurei1 and Tokurei2 from the
                ' wider window, Tokurei3 from the narrower one, also applied when FuhyoYoshikiKbn
                ' is neither "0" nor "1".
                If Not IsDBNull(shorikbnRow.NFromJigyoNendo) AndAlso _
                   Not IsDBNull(shorikbnRow.NToJigyoNendo) Then
                    ' 事業年度が令和元年10月1日から令和5年9月30日までの期間にかかる場合
                    If shorikbnRow.FromJigyoNendo <= New Date(2023, 9, 30) AndAlso _
                       shorikbnRow.ToJigyoNendo >= New Date(2019, 10, 1) Then
                        ' 経過措置の適用有が「する」の場合
                        If ShzBaseRow.KeigenTokurei5_1Kbn = True Then
                            GroupList.Add("Shz10PerTokurei1")
                        End If
                        If ShzBaseRow.KeigenTokurei5_2Kbn = True Then
                            GroupList.Add("Shz10PerTokurei2")
                        End If
                    End If

                    ' 事業年度が令和元年10月1日から令和2年9月30日までの期間にかかる場合
                    If shorikbnRow.FromJigyoNendo <= New Date(2020, 9, 30) AndAlso _
                       shorikbnRow.ToJigyoNendo >= New Date(2019, 10, 1) Then
                        ' 経過措置の適用有が「する」の場合
                        If ShzBaseRow.KeigenTokurei5_3Kbn = True Then
                            GroupList.Add("Shz10PerTokurei3")
                        End If
                    End If
                End If

                ' 課税区分が課税の場合
                ' 還付金額≠0 または 一般控除額の8%相当額＞0 
                If blnKanpuOutputKbn = True OrElse Shinkokusho10perIppanRow.IppanKingaku8 > 0 Then
                    ' As in style "4", the refund pair is added when either KanpuOutputKbn is True
                    ' or the 10Per row's IppanKingaku8 is above zero.
                    GroupList.Add("ShzKanpuOmote")
                    GroupList.Add("ShzKanpuUra")
                End If

            End If

        ElseIf ShzBaseRow.ShinkokushoYoshikiKbn.Equals("6") Then

            ' 課税区分が免税の場合
            If CMModoriRow.KazeiKbn.Equals("1") Then
                ' Style "6" first splits on NiwaritokureiKbn: False follows the same shape as
                ' style "5" with VR051 Shin groups, while True skips the Fuhyo choice, the Tokurei
                ' checks and, on either side, the refund groups.
                If ShzBaseRow.NiwaritokureiKbn = False Then
                    If ShzBaseRow.FuhyoYoshikiKbn.Equals("0") Then
                        GroupList.Add("ShzVR051ShinK")
                        GroupList.Add("Shz10PerKazeiH")
                        GroupList.Add("ShzVR030F43")

                        GroupList.Add("ShzVR030F53P1")
                        GroupList.Add("ShzVR030F53P2")

                    ElseIf ShzBaseRow.FuhyoYoshikiKbn.Equals("1") Then
                        GroupList.Add("ShzVR051ShinK")
                        GroupList.Add("Shz10PerKazeiH")

                        GroupList.Add("Shz10PerF41")
                        ' 付表４（旧様式）－２  端数処理の選択あり
                        If CheckFuhyoOutPut(CmmDataDS, 4) Then
                            GroupList.Add("Shz10PerF42")
                        End If

                        GroupList.Add("Shz10PerF51P1")
                        GroupList.Add("Shz10PerF51P2")

                        ' 付表５（旧様式）－２  端数処理有り
                        If CheckFuhyoOutPut(CmmDataDS, 5) Then
                            GroupList.Add("Shz10PerF52P1")
                            GroupList.Add("Shz10PerF52P2")
                        End If

                    End If

                    If Not IsDBNull(shorikbnRow.NFromJigyoNendo) AndAlso _
                       Not IsDBNull(shorikbnRow.NToJigyoNendo) Then
                        ' 事業年度が令和元年10月1日から令和5年9月30日までの期間にかかる場合
                        If shorikbnRow.FromJigyoNendo <= New Date(2023, 9, 30) AndAlso _
                           shorikbnRow.ToJigyoNendo >= New Date(2019, 10, 1) Then
                            ' 経過措置の適用有が「する」の場合
                            If ShzBaseRow.KeigenTokurei5_1Kbn = True Then
                                GroupList.Add("Shz10PerTokurei1")
                            End If
                        End If
                    End If
                Else
                    ' NiwaritokureiKbn True with KazeiKbn "1": always exactly these three groups,
                    ' whatever FuhyoYoshikiKbn holds.
                    GroupList.Add("ShzVR051ShinK")
                    GroupList.Add("Shz10PerKazeiH")

                    GroupList.Add("ShzVR051F6")
                End If
            Else
                ''付表３（旧様式）２の２以外 
                If ShzBaseRow.NiwaritokureiKbn = False Then
                    ' FuhyoYoshikiKbn "0" takes VR030F13 with VR051F23; "1" takes the 10Per Fuhyo1
                    ' groups with VR051 Fuhyo2 groups.
                    If ShzBaseRow.FuhyoYoshikiKbn.Equals("0") Then
                        GroupList.Add("ShzVR051ShinI")
                        GroupList.Add("Shz10PerKazeiH")
                        GroupList.Add("ShzVR030F13")

                        GroupList.Add("ShzVR051F23")

                    ElseIf ShzBaseRow.FuhyoYoshikiKbn.Equals("1") Then
                        GroupList.Add("ShzVR051ShinI")
                        GroupList.Add("Shz10PerKazeiH")

                        GroupList.Add("Shz10PerF11")
                        ' 付表１（旧様式）－２  端数処理の選択あり
                        If CheckFuhyoOutPut(CmmDataDS, 1) Then
                            GroupList.Add("Shz10PerF12")
                        End If

                        GroupList.Add("ShzVR051F21")
                        'VR051 端数処理２－２のデータ存在する
                        If CheckVR051FuhyoOutPut(CmmDataDS) = True Then
                            GroupList.Add("ShzVR051F22")
                        End If

                    End If

                    ' Style "6" tests only the wider window, so Tokurei3 is never added in this
                    ' style.
                    If Not IsDBNull(shorikbnRow.NFromJigyoNendo) AndAlso _
                       Not IsDBNull(shorikbnRow.NToJigyoNendo) Then
                        ' 事業年度が令和元年10月1日から令和5年9月30日までの期間にかかる場合
                        If shorikbnRow.FromJigyoNendo <= New Date(2023, 9, 30) AndAlso _
                           shorikbnRow.ToJigyoNendo >= New Date(2019, 10, 1) Then
                            ' 経過措置の適用有が「する」の場合
                            If ShzBaseRow.KeigenTokurei5_1Kbn = True Then
                                GroupList.Add("Shz10PerTokurei1")
                            End If
                            If ShzBaseRow.KeigenTokurei5_2Kbn = True Then
                                GroupList.Add("Shz10PerTokurei2")
                            End If


                        End If
                    End If

                    ' 課税区分が課税の場合
                    ' 還付金額≠0 または 一般控除額の8%相当額＞0 
                    If blnKanpuOutputKbn = True OrElse ShinkokushoVR051IppanRow.IppanKingaku8 > 0 Then
                        ' The refund test here reads the VR051 row's IppanKingaku8 together with
                        ' KanpuOutputKbn.
                        GroupList.Add("ShzKanpuOmote")
                        GroupList.Add("ShzKanpuUra")
                    End If
                Else
                    ' NiwaritokureiKbn True on this side gives the same three-group set as on the
                    ' KazeiKbn "1" side, except for the Shin group.
                    GroupList.Add("ShzVR051ShinI")
                    GroupList.Add("Shz10PerKazeiH")

                    GroupList.Add("ShzVR051F6")
                End If

            End If

        End If

        ' Each path adds a given group name at most once, so the list holds no duplicates; an
        ' unmatched style gives an empty list.
        Return GroupList

    End Function

    ''' <summary>
    ''' 付表（旧様式）－２の金額出力チェック
    ''' 下記の金額が存在するならTrue それ以外はFalse
    ''' </summary>
    ''' <param name="CmmDataDS"></param>
    ''' <param name="target"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CheckFuhyoOutPut(ByVal CmmDataDS As DataSet, ByVal target As Integer) As Boolean

        ' A target other than 1, 2, 4 or 5 reads nothing and returns False. For the others, one
        ' table fetched by name from CmmDataDS is merged in and row 0 is scanned; column names are
        ' built from a number and a suffix A, B or C, so the table must contain each name built
        ' below.
        Dim blnReturnValue As Boolean = False

        '付表1
        If target = 1 Then
            Dim Shz10PerFhyo1_2Ippan_DS As New Shz10PerFhyo1_2IppanData
            ' Merge receives whatever CmmDataDS.Tables returns for this name, so the table must be
            ' present in the DataSet passed in.
            Shz10PerFhyo1_2Ippan_DS.Merge(CmmDataDS.Tables("T_Shz10PerFhyo1_2Ippan"))
            Dim Shz10PerFhyo1_2Ippan_Row As Shz10PerFhyo1_2IppanData.T_Shz10PerFhyo1_2IppanRow = Shz10PerFhyo1_2Ippan_DS.T_Shz10PerFhyo1_2Ippan(0)

            With Shz10PerFhyo1_2Ippan_Row
                Dim ShInsuji1 As String

                For Each ShInsuji1 In New String() {"A", "B", "C"}

                    ' True when either Fhyo1_2Kingaku1_1{s} or Fhyo1_2Kingaku5_1{s} converts to
                    ' non-zero; for example 1_1A = 0 and 5_1A = 300 ends the scan at once with
                    ' True.
                    If Not (NDec(.Item(String.Format("Fhyo1_2Kingaku1_1{0}", ShInsuji1))) = 0 AndAlso _
                            NDec(.Item(String.Format("Fhyo1_2Kingaku5_1{0}", ShInsuji1))) = 0) Then
                        ' true
                        blnReturnValue = True
                        Exit For

                    ElseIf blnReturnValue = False AndAlso ShInsuji1.Equals("C") Then
                        If NDec(.Item(String.Format("Fhyo1_2Kingaku1_2{0}", ShInsuji1))) <> 0 OrElse NDec(.Item(String.Format("Fhyo1_2Kingaku5_2{0}", ShInsuji1))) <> 0 Then
                            blnReturnValue = True
                        End If


                    End If

                    If blnReturnValue = False Then
                        ' Columns Fhyo1_2Kingaku1{s} through Fhyo1_2Kingaku9{s}, such as
                        ' "Fhyo1_2Kingaku7A"; "Fhyo1_2Kingaku1A" is a different column from
                        ' "Fhyo1_2Kingaku1_1A" checked above.
                        For index As Integer = 1 To 9
                            If NDec(.Item(String.Format("Fhyo1_2Kingaku{0}{1}", index, ShInsuji1))) <> 0 Then
                                blnReturnValue = True
                                Exit For
                            End If
                        Next
                    End If

                    If blnReturnValue = False Then
                        If ShInsuji1.Equals("B") OrElse ShInsuji1.Equals("C") Then
                            ' Numbers 11 to 15 are read only for suffixes B and C, and number 10
                            ' is not read for any suffix. With every amount zero, 45 columns are
                            ' read in all: 11 for A, 16 for B, 18 for C.
                            For index As Integer = 11 To 15
                                If NDec(.Item(String.Format("Fhyo1_2Kingaku{0}{1}", index, ShInsuji1))) <> 0 Then
                                    blnReturnValue = True
                                    Exit For
                                End If
                            Next
                        End If
                    End If

                    ' The first suffix that yields a non-zero amount ends the outer loop, so later
                    ' suffixes are not read.
                    If blnReturnValue = True Then
                        Exit For
                    End If
                Next
            End With
            '付表2
        ElseIf target = 2 Then
            ' Target 2 first reads numbers 1, 9 and 10 for the suffix, then 11 to 13 for "C" only,
            ' then 14 to 25 for every suffix; an all-zero row costs 48 reads (15 for A, 15 for B,
            ' 18 for C).
            Dim Shz10PerFhyo2_2Ippan_DS As New Shz10PerFhyo2_2IppanData
            Shz10PerFhyo2_2Ippan_DS.Merge(CmmDataDS.Tables("T_Shz10PerFhyo2_2Ippan"))
            Dim Shz10PerFhyo2_2Ippan_Row As Shz10PerFhyo2_2IppanData.T_Shz10PerFhyo2_2IppanRow = Shz10PerFhyo2_2Ippan_DS.T_Shz10PerFhyo2_2Ippan(0)

            With Shz10PerFhyo2_2Ippan_Row
                Dim ShInsuji2 As String
                For Each ShInsuji2 In New String() {"A", "B", "C"}
                    ' OrElse stops at the first non-zero column, so for example Fhyo2_2Kingaku1A =
                    ' 50 ends the check without reading 9A or 10A.
                    If NDec(.Item(String.Format("Fhyo2_2Kingaku1{0}", ShInsuji2))) <> 0 OrElse NDec(.Item(String.Format("Fhyo2_2Kingaku9{0}", ShInsuji2))) <> 0 OrElse NDec(.Item(String.Format("Fhyo2_2Kingaku10{0}", ShInsuji2))) <> 0 Then
                        blnReturnValue = True
                        Exit For
                    End If

                    If blnReturnValue = False AndAlso ShInsuji2.Equals("C") Then
                        For index As Integer = 11 To 13
                            If NDec(.Item(String.Format("Fhyo2_2Kingaku{0}{1}", index, ShInsuji2))) <> 0 Then
                                blnReturnValue = True
                                Exit For
                            End If
                        Next
                    End If
                    If blnReturnValue = False Then
                        ' Numbers 2 to 8 are not read for this target.
                        For index As Integer = 14 To 25
                            If NDec(.Item(String.Format("Fhyo2_2Kingaku{0}{1}", index, ShInsuji2))) <> 0 Then
                                blnReturnValue = True
                                Exit For
                            End If
                        Next
                    End If

                    If blnReturnValue = True Then
                        Exit For
                    End If

                Next
            End With

            '付表4
        ElseIf target = 4 Then
            ' Target 4 reads Fhyo4_2Kingaku1_1{s}, then numbers 1 to 9, then 11 to 15 for B and C
            ' only; an all-zero row costs 40 reads (10 for A, 15 for B, 15 for C).
            Dim Shz10PerFhyo4_2Kani_DS As New Shz10PerFhyo4_2KaniData
            Shz10PerFhyo4_2Kani_DS.Merge(CmmDataDS.Tables("T_Shz10PerFhyo4_2Kani"))
            Dim Shz10PerFhyo4_2Kani_Row As Shz10PerFhyo4_2KaniData.T_Shz10PerFhyo4_2KaniRow = Shz10PerFhyo4_2Kani_DS.T_Shz10PerFhyo4_2Kani(0)

            With Shz10PerFhyo4_2Kani_Row
                Dim ShInsuji4 As String

                For Each ShInsuji4 In New String() {"A", "B", "C"}

                    ' Any non-zero value here returns True without reading the numbered columns
                    ' for this suffix.
                    If NDec(.Item(String.Format("Fhyo4_2Kingaku1_1{0}", ShInsuji4))) <> 0 Then
                        ' true
                        blnReturnValue = True
                        Exit For
                    End If

                    If blnReturnValue = False Then
                        For index As Integer = 1 To 9
                            If NDec(.Item(String.Format("Fhyo4_2Kingaku{0}{1}", index, ShInsuji4))) <> 0 Then
                                blnReturnValue = True
                                Exit For
                            End If
                        Next
                        If blnReturnValue = False Then
                            If ShInsuji4.Equals("B") OrElse ShInsuji4.Equals("C") Then
                                For index As Integer = 11 To 15
                                    If NDec(.Item(String.Format("Fhyo4_2Kingaku{0}{1}", index, ShInsuji4))) <> 0 Then
                                        blnReturnValue = True
                                        Exit For
                                    End If
                                Next
                            End If
                        End If
                    End If

                    If blnReturnValue = True Then
                        Exit For
                    End If
                Next
            End With

            '付表5
        ElseIf target = 5 Then
            ' Target 5 reads Fhyo5_2Kingaku1{s} through Fhyo5_2Kingaku37{s} for each suffix, so an
            ' all-zero row costs 111 reads and ends on "Fhyo5_2Kingaku37C".
            Dim Shz10PerFhyo5_2Kani_DS As New Shz10PerFhyo5_2KaniData
            Shz10PerFhyo5_2Kani_DS.Merge(CmmDataDS.Tables("T_Shz10PerFhyo5_2Kani"))
            Dim Shz10PerFhyo5_2Kani_Row As Shz10PerFhyo5_2KaniData.T_Shz10PerFhyo5_2KaniRow = Shz10PerFhyo5_2Kani_DS.T_Shz10PerFhyo5_2Kani(0)

            With Shz10PerFhyo5_2Kani_Row
                Dim ShInsuji5 As String

                For Each ShInsuji5 In New String() {"A", "B", "C"}
                    For index As Integer = 1 To 37
                        ' A non-zero value only ends the inner loop; the check after it then ends
                        ' the suffix loop too.
                        If NDec(.Item(String.Format("Fhyo5_2Kingaku{0}{1}", index, ShInsuji5))) <> 0 Then
                            blnReturnValue = True
                            Exit For
                        End If
                    Next

                    If blnReturnValue = True Then
                        Exit For
                    End If

                Next

            End With

        End If


        ' False means every column read for the chosen target converted to zero, or the target was
        ' unrecognised.
        Return blnReturnValue

    End Function


    ''' <summary>
    '''　VR030の付表3-2の金額出力チェック
    ''' </summary>
    ''' <param name="CmmDataDS"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CheckVR030FuhyoOutPut(ByVal CmmDataDS As DataSet) As Boolean

        ' Same scan pattern as CheckFuhyoOutPut target 2, but on the VR030 table and with the
        ' final range reaching 26.
        Dim blnReturnValue As Boolean = False

        '付表3-2
        Dim ShzVR030Fhyo2_2_Ippan_DS As New ShzVR030Fhyo2_2IppanData
        ' The table must be present in CmmDataDS and hold at least one row, since row 0 is read
        ' next.
        ShzVR030Fhyo2_2_Ippan_DS.Merge(CmmDataDS.Tables("T_ShzVR030Fhyo2_2Ippan"))
        Dim ShzVR030Fhyo2_2_Ippan_Row As ShzVR030Fhyo2_2IppanData.T_ShzVR030Fhyo2_2IppanRow = ShzVR030Fhyo2_2_Ippan_DS.T_ShzVR030Fhyo2_2Ippan(0)

        With ShzVR030Fhyo2_2_Ippan_Row
            Dim ShInsuji2 As String
            For Each ShInsuji2 In New String() {"A", "B", "C"}
                ' Numbers 1, 9 and 10 for the current suffix; the first non-zero one ends the
                ' whole scan with True.
                If NDec(.Item(String.Format("Fhyo2_2Kingaku1{0}", ShInsuji2))) <> 0 OrElse NDec(.Item(String.Format("Fhyo2_2Kingaku9{0}", ShInsuji2))) <> 0 OrElse NDec(.Item(String.Format("Fhyo2_2Kingaku10{0}", ShInsuji2))) <> 0 Then
                    blnReturnValue = True
                    Exit For
                End If

                ' Numbers 11 to 13 are read only for suffix "C".
                If blnReturnValue = False AndAlso ShInsuji2.Equals("C") Then
                    For index As Integer = 11 To 13
                        If NDec(.Item(String.Format("Fhyo2_2Kingaku{0}{1}", index, ShInsuji2))) <> 0 Then
                            blnReturnValue = True
                            Exit For
                        End If
                    Next
                End If
                If blnReturnValue = False Then
                    ' Runs for every suffix; with all amounts zero the scan reads 51 columns (16
                    ' for A, 16 for B, 19 for C).
                    For index As Integer = 14 To 26
                        If NDec(.Item(String.Format("Fhyo2_2Kingaku{0}{1}", index, ShInsuji2))) <> 0 Then
                            blnReturnValue = True
                            Exit For
                        End If
                    Next
                End If

                If blnReturnValue = True Then
                    Exit For
                End If

            Next
        End With

        ' Returns True as soon as any read column is non-zero, otherwise False.
        Return blnReturnValue

    End Function

    ''' <summary>
    '''　VR051の付表2_2の金額出力チェック
    ''' </summary>
    ''' <param name="CmmDataDS"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CheckVR051FuhyoOutPut(ByVal CmmDataDS As DataSet) As Boolean

        ' Same early-exit scan as the other checks, on the VR051 table, whose column numbering
        ' differs: 1, then 9 to 12, then 13 to 15 for "C" only, then 16 to 28.
        Dim blnReturnValue As Boolean = False

        '付表2_2
        Dim ShzVR051Fhyo2_2_Ippan_DS As New ShzVR051Fhyo2_2IppanData
        ' The table must be present in CmmDataDS and hold at least one row, since row 0 is read
        ' next.
        ShzVR051Fhyo2_2_Ippan_DS.Merge(CmmDataDS.Tables("T_ShzVR051Fhyo2_2Ippan"))
        Dim ShzVR051Fhyo2_2_Ippan_Row As ShzVR051Fhyo2_2IppanData.T_ShzVR051Fhyo2_2IppanRow = ShzVR051Fhyo2_2_Ippan_DS.T_ShzVR051Fhyo2_2Ippan(0)

        With ShzVR051Fhyo2_2_Ippan_Row
            Dim ShInsuji2 As String
            For Each ShInsuji2 In New String() {"A", "B", "C"}
                ' Only number 1 is read first here; numbers 2 to 8 are not read for any suffix.
                If NDec(.Item(String.Format("Fhyo2_2Kingaku1{0}", ShInsuji2))) <> 0 Then
                    blnReturnValue = True
                    Exit For
                End If

                If blnReturnValue = False Then
                    ' Numbers 9 to 12 for every suffix, e.g. "Fhyo2_2Kingaku12B".
                    For index As Integer = 9 To 12
                        If NDec(.Item(String.Format("Fhyo2_2Kingaku{0}{1}", index, ShInsuji2))) <> 0 Then
                            blnReturnValue = True
                            Exit For
                        End If
                    Next
                End If

                ' Numbers 13 to 15 are read only for suffix "C".
                If blnReturnValue = False AndAlso ShInsuji2.Equals("C") Then
                    For index As Integer = 13 To 15
                        If NDec(.Item(String.Format("Fhyo2_2Kingaku{0}{1}", index, ShInsuji2))) <> 0 Then
                            blnReturnValue = True
                            Exit For
                        End If
                    Next
                End If
                If blnReturnValue = False Then
                    ' With all amounts zero the scan reads 57 columns: 18 for A, 18 for B and 21
                    ' for C, ending on "Fhyo2_2Kingaku28C".
                    For index As Integer = 16 To 28
                        If NDec(.Item(String.Format("Fhyo2_2Kingaku{0}{1}", index, ShInsuji2))) <> 0 Then
                            blnReturnValue = True
                            Exit For
                        End If
                    Next
                End If

                If blnReturnValue = True Then
                    Exit For
                End If

            Next
        End With

        ' True means at least one read column converted to non-zero, which is what adds
        ' "ShzVR051F22" in CreateShohizeiGroupList.
        Return blnReturnValue

    End Function

End Class
