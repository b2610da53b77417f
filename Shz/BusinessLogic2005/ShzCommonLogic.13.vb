' Copies form data between dataset layouts, either from one table in a dataset to another or from
' an old dataset into a new one. TransferShzVR051ShinkokushoKaniConvert fills one row from another
' row inside the same dataset. Each TransferShz10PerKazei* method reads the first row of its table
' from the old dataset and builds a freshly stamped row holding a fixed list of name columns. It
' then appends a copy of that table to the new dataset. The two Convert*FromOldYoshiki methods
' copy the same column lists between tables inside one dataset and accept the changes. The public
' methods hand check work to ShzDacCommon, and RemoveCrLf strips CR+LF pairs.
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ShzCommonLogic

    ''' <summary>
    ''' Works entirely inside newDs: it copies the first row of T_Shz10PerShinkokushoKani onto the
    ''' first row of T_ShzVR051ShinkokushoKani and returns the same dataset it was given. Both
    ''' tables must already be present and hold at least one row, or the lookups or the (0) index
    ''' fail. No AcceptChanges is called, so the edited target row stays in the Modified state.
    ''' </summary>
    Private Function TransferShzVR051ShinkokushoKaniConvert(ByVal userContext As UserContextData, ByVal newDs As DataSet) As DataSet
        Dim target As ShzVR051ShinkokushoKaniData.T_ShzVR051ShinkokushoKaniDataTable
        Dim targetRow As ShzVR051ShinkokushoKaniData.T_ShzVR051ShinkokushoKaniRow

        ' Tables() returns an untyped DataTable, so this assignment works only if the table in
        ' newDs really is the typed T_Shz10PerShinkokushoKani table; otherwise the conversion
        ' fails at run time.
        Dim tableA As Shz10PerShinkokushoKaniData.T_Shz10PerShinkokushoKaniDataTable = newDs.Tables("T_Shz10PerShinkokushoKani")
        Dim rowA As Shz10PerShinkokushoKaniData.T_Shz10PerShinkokushoKaniRow = tableA(0)
        target = newDs.Tables("T_ShzVR051ShinkokushoKani")
        targetRow = target(0)
        With targetRow
            .NShinkokushoSofuKbn = rowA.NShinkokushoSofuKbn
            .NShokan = rowA.NShokan
            .NYohi = rowA.NYohi
            .NZeimuShochoName = rowA.NZeimuShochoName
            .NZeimuShochoNameKbn = rowA.NZeimuShochoNameKbn
            .NNozeichiAddressInyoMotoKbn = rowA.NNozeichiAddressInyoMotoKbn
            .NNozeichiAddress1 = rowA.NNozeichiAddress1
            .NNozeichiAddress2 = rowA.NNozeichiAddress2
            .NNozeichiAddressKbn = rowA.NNozeichiAddressKbn
            .NNozeichiTel = rowA.NNozeichiTel
            .NNozeichiTelKbn = rowA.NNozeichiTelKbn
            .NYagoFurigana = rowA.NYagoFurigana
            .NYagoFuriganaKbn = rowA.NYagoFuriganaKbn
            .NYago = rowA.NYago
            .NYagoKbn = rowA.NYagoKbn
            .NDaihyoshaFurigana = rowA.NDaihyoshaFurigana
            .NDaihyoshaFuriganaKbn = rowA.NDaihyoshaFuriganaKbn
            .NDaihyoshaName = rowA.NDaihyoshaName
            .NDaihyoshaNameKbn = rowA.NDaihyoshaNameKbn
            .NKappuKijunYuko = rowA.NKappuKijunYuko
            .NKappuKijunMuko = rowA.NKappuKijunMuko
            .NNobebaraiKijunYuko = rowA.NNobebaraiKijunYuko
            .NNobebaraiKijunMuko = rowA.NNobebaraiKijunMuko
            .NKojiShinkoKijunYuko = rowA.NKojiShinkoKijunYuko
            .NKojiShinkoKijunMuko = rowA.NKojiShinkoKijunMuko
            .NGenkinShugiYuko = rowA.NGenkinShugiYuko
            .NGenkinShugiMuko = rowA.NGenkinShugiMuko
            .NTokureiYuko = rowA.NTokureiYuko
            .NTokureiMuko = rowA.NTokureiMuko
            .NTokureitekiyoYuko = rowA.NTokureitekiyoYuko
            .NTokureitekiyoMuko = rowA.NTokureitekiyoMuko
            .NBankName = rowA.NBankName
            .NBankKbn = rowA.NBankKbn
            .NShitenName = rowA.NShitenName
            ' Unlike the neighbouring Kbn columns, this flag is not copied from the source row; it
            ' is always set to False, and KozaBangoKbn below is treated the same way.
            .ShitenNameKbn = False
            .NShitenKbn = rowA.NShitenKbn
            .NYokinName = rowA.NYokinName
            .NKozaBango = rowA.NKozaBango
            .KozaBangoKbn = False
            .NYubinkyokuName = rowA.NYubinkyokuName
            .NYokinNo1 = rowA.NYokinNo1
            .NYokinNo2 = rowA.NYokinNo2
            .NZeirishiho30Jo = rowA.NZeirishiho30Jo
            .NZeirishiho30JoKbn = rowA.NZeirishiho30JoKbn
            .NZeirishiho33Jo2 = rowA.NZeirishiho33Jo2
            .NZeirishiho33Jo2Kbn = rowA.NZeirishiho33Jo2Kbn
            .NRangaiUpper1 = rowA.NRangaiUpper1
            .NRangaiUpper2 = rowA.NRangaiUpper2
            .NRangaiLower1 = rowA.NRangaiLower1
            .NRangaiLower2 = rowA.NRangaiLower2
            .NKozaDoiKbn = rowA.NKozaDoiKbn
            ' The row is stamped with the acting user's ID from userContext; this method has no
            ' second context.
            .LastUpdateUserID = userContext.User.UserID
        End With
        Return newDs
    End Function

    ''' <summary>
    ''' Merging oldDs into a typed Shz10PerKazeiJigyoData gives typed access to its
    ''' T_Shz10PerKazeiJigyo rows. Only the first row is used. The result is a new single-row table
    ''' added to newDs, and the same newDs is returned.
    ''' </summary>
    Private Function TransferShz10PerKazeiJigyo(ByVal userContext As UserContextData, ByVal newUserContext As UserContextData, ByVal oldDs As DataSet, ByVal newDs As DataSet) As DataSet
        Dim oldShz10PerKazeiJigyoData As New Shz10PerKazeiJigyoData()
        oldShz10PerKazeiJigyoData.Merge(oldDs)

        Dim oldShz10PerKazeiJigyoRow As Shz10PerKazeiJigyoData.T_Shz10PerKazeiJigyoRow = Nothing
        ' When the old dataset has no row, a detached new row stands in. Its schema defaults are
        ' then copied, so the method does not fail on the (0) index.
        If oldShz10PerKazeiJigyoData.T_Shz10PerKazeiJigyo.Count = 0 Then
            oldShz10PerKazeiJigyoRow = oldShz10PerKazeiJigyoData.T_Shz10PerKazeiJigyo.NewT_Shz10PerKazeiJigyoRow()
        Else
            oldShz10PerKazeiJigyoRow = oldShz10PerKazeiJigyoData.T_Shz10PerKazeiJigyo.Item(0)
        End If

        Dim New10pershinkokushoIppanData As New Shz10PerKazeiJigyoData
        Dim new10pershinkokushoIppanRow As Shz10PerKazeiJigyoData.T_Shz10PerKazeiJigyoRow = New10pershinkokushoIppanData.T_Shz10PerKazeiJigyo.NewT_Shz10PerKazeiJigyoRow()
        ' The office ID and user ID come from userContext, but Komonsaki.NaibuID comes from
        ' newUserContext. This runs before the copy loop, so the listed columns end up holding the
        ' old values whatever the initializer put in them.
        SetDataRowInitilValue(new10pershinkokushoIppanRow, userContext.JimushoID, newUserContext.Komonsaki.NaibuID, userContext.User.UserID)
        ' Only these six columns are carried over; every other column keeps what the initializer
        ' or schema defaults gave it. The same list appears in both Convert methods below, so add
        ' or drop a column in all three places together.
        For Each columnName As String In New String() {
            "JigyoKazeiName25", "JigyoKazeiName26", "JigyoKazeiName27", "JigyoKazeiName28", "JigyoKazeiName29", "JigyoKazeiName30"}
            new10pershinkokushoIppanRow(columnName) = oldShz10PerKazeiJigyoRow(columnName)
        Next
        ' The row is added and then AcceptChanges marks it Unchanged. Copy() is needed because a
        ' DataTable can belong to only one DataSet, and adding the original table would throw. If
        ' newDs already holds a table with this name, Tables.Add throws a DuplicateNameException.
        New10pershinkokushoIppanData.T_Shz10PerKazeiJigyo.AddT_Shz10PerKazeiJigyoRow(new10pershinkokushoIppanRow)
        New10pershinkokushoIppanData.T_Shz10PerKazeiJigyo.AcceptChanges()
        newDs.Tables.Add(New10pershinkokushoIppanData.T_Shz10PerKazeiJigyo.Copy())

        Return newDs
    End Function

    ''' <summary>
    ''' Same steps as TransferShz10PerKazeiJigyo, applied to T_Shz10PerKazeiNogyo with three name
    ''' columns.
    ''' </summary>
    Private Function TransferShz10PerKazeiNogyo(ByVal userContext As UserContextData, ByVal newUserContext As UserContextData, ByVal oldDs As DataSet, ByVal newDs As DataSet) As DataSet
        Dim oldShz10PerKazeiNogyoData As New Shz10PerKazeiNogyoData()
        oldShz10PerKazeiNogyoData.Merge(oldDs)

        Dim oldShz10PerKazeiNogyoRow As Shz10PerKazeiNogyoData.T_Shz10PerKazeiNogyoRow = Nothing
        If oldShz10PerKazeiNogyoData.T_Shz10PerKazeiNogyo.Count = 0 Then
            oldShz10PerKazeiNogyoRow = oldShz10PerKazeiNogyoData.T_Shz10PerKazeiNogyo.NewT_Shz10PerKazeiNogyoRow()
        Else
            oldShz10PerKazeiNogyoRow = oldShz10PerKazeiNogyoData.T_Shz10PerKazeiNogyo.Item(0)
        End If

        Dim New10pershinkokushoIppanData As New Shz10PerKazeiNogyoData
        Dim new10pershinkokushoIppanRow As Shz10PerKazeiNogyoData.T_Shz10PerKazeiNogyoRow = New10pershinkokushoIppanData.T_Shz10PerKazeiNogyo.NewT_Shz10PerKazeiNogyoRow()
        SetDataRowInitilValue(new10pershinkokushoIppanRow, userContext.JimushoID, newUserContext.Komonsaki.NaibuID, userContext.User.UserID)
        For Each columnName As String In New String() {
            "NogyoKazeiName27", "NogyoKazeiName28", "NogyoKazeiName29"}
            new10pershinkokushoIppanRow(columnName) = oldShz10PerKazeiNogyoRow(columnName)
        Next
        New10pershinkokushoIppanData.T_Shz10PerKazeiNogyo.AddT_Shz10PerKazeiNogyoRow(new10pershinkokushoIppanRow)
        New10pershinkokushoIppanData.T_Shz10PerKazeiNogyo.AcceptChanges()
        newDs.Tables.Add(New10pershinkokushoIppanData.T_Shz10PerKazeiNogyo.Copy())

        Return newDs
    End Function

    ''' <summary>
    ''' Same steps as TransferShz10PerKazeiJigyo, applied to T_Shz10PerKazeiFudosan. Only columns 3
    ''' and 12 are copied, not a continuous range.
    ''' </summary>
    Private Function TransferShz10PerKazeiFudosan(ByVal userContext As UserContextData, ByVal newUserContext As UserContextData, ByVal oldDs As DataSet, ByVal newDs As DataSet) As DataSet
        Dim oldShz10PerKazeiFudosanData As New Shz10PerKazeiFudosanData()
        oldShz10PerKazeiFudosanData.Merge(oldDs)

        Dim oldShz10PerKazeiFudosanRow As Shz10PerKazeiFudosanData.T_Shz10PerKazeiFudosanRow = Nothing
        If oldShz10PerKazeiFudosanData.T_Shz10PerKazeiFudosan.Count = 0 Then
            oldShz10PerKazeiFudosanRow = oldShz10PerKazeiFudosanData.T_Shz10PerKazeiFudosan.NewT_Shz10PerKazeiFudosanRow()
        Else
            oldShz10PerKazeiFudosanRow = oldShz10PerKazeiFudosanData.T_Shz10PerKazeiFudosan.Item(0)
        End If

        Dim New10pershinkokushoIppanData As New Shz10PerKazeiFudosanData
        Dim new10pershinkokushoIppanRow As Shz10PerKazeiFudosanData.T_Shz10PerKazeiFudosanRow = New10pershinkokushoIppanData.T_Shz10PerKazeiFudosan.NewT_Shz10PerKazeiFudosanRow()
        SetDataRowInitilValue(new10pershinkokushoIppanRow, userContext.JimushoID, newUserContext.Komonsaki.NaibuID, userContext.User.UserID)
        For Each columnName As String In New String() {
            "FudosanKazeiName3", "FudosanKazeiName12"}
            new10pershinkokushoIppanRow(columnName) = oldShz10PerKazeiFudosanRow(columnName)
        Next
        New10pershinkokushoIppanData.T_Shz10PerKazeiFudosan.AddT_Shz10PerKazeiFudosanRow(new10pershinkokushoIppanRow)
        New10pershinkokushoIppanData.T_Shz10PerKazeiFudosan.AcceptChanges()
        newDs.Tables.Add(New10pershinkokushoIppanData.T_Shz10PerKazeiFudosan.Copy())

        Return newDs
    End Function

    ''' <summary>
    ''' Same steps as TransferShz10PerKazeiJigyo, applied to T_Shz10PerKazeiUriage with a single
    ''' column. The value is copied as is, including any line breaks.
    ''' </summary>
    Private Function TransferShz10PerKazeiUriage(ByVal userContext As UserContextData, ByVal newUserContext As UserContextData, ByVal oldDs As DataSet, ByVal newDs As DataSet) As DataSet
        Dim oldShz10PerKazeiUriageData As New Shz10PerKazeiUriageData()
        oldShz10PerKazeiUriageData.Merge(oldDs)

        Dim oldShz10PerKazeiUriageRow As Shz10PerKazeiUriageData.T_Shz10PerKazeiUriageRow = Nothing
        If oldShz10PerKazeiUriageData.T_Shz10PerKazeiUriage.Count = 0 Then
            oldShz10PerKazeiUriageRow = oldShz10PerKazeiUriageData.T_Shz10PerKazeiUriage.NewT_Shz10PerKazeiUriageRow()
        Else
            oldShz10PerKazeiUriageRow = oldShz10PerKazeiUriageData.T_Shz10PerKazeiUriage.Item(0)
        End If

        Dim New10pershinkokushoIppanData As New Shz10PerKazeiUriageData
        Dim new10pershinkokushoIppanRow As Shz10PerKazeiUriageData.T_Shz10PerKazeiUriageRow = New10pershinkokushoIppanData.T_Shz10PerKazeiUriage.NewT_Shz10PerKazeiUriageRow()
        SetDataRowInitilValue(new10pershinkokushoIppanRow, userContext.JimushoID, newUserContext.Komonsaki.NaibuID, userContext.User.UserID)
        For Each columnName As String In New String() {
            "KazeiUriageShotokuName"}
            new10pershinkokushoIppanRow(columnName) = oldShz10PerKazeiUriageRow(columnName)
        Next
        New10pershinkokushoIppanData.T_Shz10PerKazeiUriage.AddT_Shz10PerKazeiUriageRow(new10pershinkokushoIppanRow)
        New10pershinkokushoIppanData.T_Shz10PerKazeiUriage.AcceptChanges()
        newDs.Tables.Add(New10pershinkokushoIppanData.T_Shz10PerKazeiUriage.Copy())

        Return newDs
    End Function

    ''' <summary>
    ''' Same steps as TransferShz10PerKazeiJigyo, applied to T_Shz10PerKazeiShiire with a single
    ''' column.
    ''' </summary>
    Private Function TransferShz10PerKazeiShiire(ByVal userContext As UserContextData, ByVal newUserContext As UserContextData, ByVal oldDs As DataSet, ByVal newDs As DataSet) As DataSet
        Dim oldShz10PerKazeiShiireData As New Shz10PerKazeiShiireData()
        oldShz10PerKazeiShiireData.Merge(oldDs)

        Dim oldShz10PerKazeiShiireRow As Shz10PerKazeiShiireData.T_Shz10PerKazeiShiireRow = Nothing
        If oldShz10PerKazeiShiireData.T_Shz10PerKazeiShiire.Count = 0 Then
            oldShz10PerKazeiShiireRow = oldShz10PerKazeiShiireData.T_Shz10PerKazeiShiire.NewT_Shz10PerKazeiShiireRow()
        Else
            oldShz10PerKazeiShiireRow = oldShz10PerKazeiShiireData.T_Shz10PerKazeiShiire.Item(0)
        End If

        Dim New10pershinkokushoIppanData As New Shz10PerKazeiShiireData
        Dim new10pershinkokushoIppanRow As Shz10PerKazeiShiireData.T_Shz10PerKazeiShiireRow = New10pershinkokushoIppanData.T_Shz10PerKazeiShiire.NewT_Shz10PerKazeiShiireRow()
        SetDataRowInitilValue(new10pershinkokushoIppanRow, userContext.JimushoID, newUserContext.Komonsaki.NaibuID, userContext.User.UserID)
        For Each columnName As String In New String() {
            "KazeiShiireShotokuName"}
            new10pershinkokushoIppanRow(columnName) = oldShz10PerKazeiShiireRow(columnName)
        Next
        New10pershinkokushoIppanData.T_Shz10PerKazeiShiire.AddT_Shz10PerKazeiShiireRow(new10pershinkokushoIppanRow)
        New10pershinkokushoIppanData.T_Shz10PerKazeiShiire.AcceptChanges()
        ' This takes the typed dataset's first table by index, where the sibling methods name the
        ' table. The result matches theirs only while T_Shz10PerKazeiShiire is the first table in
        ' that schema.
        newDs.Tables.Add(New10pershinkokushoIppanData.Tables(0).Copy())

        Return newDs
    End Function

    ''' <summary>
    ''' Works inside one dataset and returns it. The keys of oldTableAndNewTable are the T_Shz10Per*
    ''' tables that get written; the values are the tables read from. For example, kubun "0" reads
    ''' T_ShzV272JigyoKazei, while "1" or Nothing reads T_Shz8perJigyoKazei, because
    ''' "0".Equals(Nothing) is False.
    ''' </summary>
    Private Function ConvertShz10PerYoshikiFromOldYoshiki(ByVal oldFuhyoYoshikiKubun As String, ByVal ds As DataSet) As DataSet
        Dim oldTableOldTablePrefix = If("0".Equals(oldFuhyoYoshikiKubun), "V272", "8per")
        Dim oldTableAndNewTable As New Dictionary(Of String, String) From {
            {"T_Shz10PerKazeiJigyo", $"T_Shz{oldTableOldTablePrefix}JigyoKazei"},
            {"T_Shz10PerKazeiNogyo", $"T_Shz{oldTableOldTablePrefix}NogyoKazei"},
            {"T_Shz10PerKazeiFudosan", $"T_Shz{oldTableOldTablePrefix}FudosanKazei"},
            {"T_Shz10PerKazeiUriage", $"T_Shz{oldTableOldTablePrefix}KazeiUriage"},
            {"T_Shz10PerKazeiShiire", $"T_Shz{oldTableOldTablePrefix}KazeiShiire"}}
        ' Lists the columns copied for each destination table. These are the same lists the
        ' TransferShz10PerKazei* methods use.
        Dim tableAndColumnPair As New Dictionary(Of String, String()) From {
                {"T_Shz10PerKazeiJigyo", New String() {
                    "JigyoKazeiName25", "JigyoKazeiName26", "JigyoKazeiName27", "JigyoKazeiName28", "JigyoKazeiName29", "JigyoKazeiName30"}},
                {"T_Shz10PerKazeiNogyo", New String() {
                    "NogyoKazeiName27", "NogyoKazeiName28", "NogyoKazeiName29"}},
                {"T_Shz10PerKazeiFudosan", New String() {
                    "FudosanKazeiName3", "FudosanKazeiName12"}},
                {"T_Shz10PerKazeiUriage", New String() {
                    "KazeiUriageShotokuName"}},
                {"T_Shz10PerKazeiShiire", New String() {
                    "KazeiShiireShotokuName"}}}
        'Shz10PerのCrLf除去
        Dim tableAndCrLfRemoveColumn As New Dictionary(Of String, String) From {
            {"T_Shz10PerKazeiUriage", "KazeiUriageShotokuName"},
            {"T_Shz10PerKazeiShiire", "KazeiShiireShotokuName"}}
        ' Every source and destination table must be in ds with at least one row. A missing table
        ' makes Tables() return Nothing, and an empty table fails on Rows(0).
        For Each oldTable As String In oldTableAndNewTable.Keys
            Dim newTable As String = oldTableAndNewTable(oldTable)
            For Each columnName As String In tableAndColumnPair(oldTable)
                Dim value = ds.Tables(newTable).Rows(0)(columnName)
                'CrLf除去
                If tableAndCrLfRemoveColumn.ContainsKey(oldTable) AndAlso tableAndCrLfRemoveColumn(oldTable) = columnName AndAlso Not ds.Tables(newTable).Rows(0).IsNull(columnName) Then
                    value = RemoveCrLf(NullReplace.NStr(value))
                End If
                ds.Tables(oldTable).Rows(0)(columnName) = value
            Next
            ' AcceptChanges leaves the overwritten row Unchanged, so the copied values are not
            ' reported as pending edits.
            ds.Tables(oldTable).AcceptChanges()
        Next

        Return ds
    End Function

    ''' <summary>
    ''' Copies in the opposite direction from ConvertShz10PerYoshikiFromOldYoshiki. The keys
    ''' (T_ShzVR060*) are written and the values (T_Shz10Per*) are read, using the same column
    ''' lists. No line breaks are removed here, and both groups of tables must exist with at least
    ''' one row each.
    ''' </summary>
    Private Function ConvertShzVR060YoshikiFromOldYoshiki(ByVal ds As DataSet) As DataSet
        Dim oldTableAndNewTable As New Dictionary(Of String, String) From {
            {"T_ShzVR060KazeiJigyo", "T_Shz10PerKazeiJigyo"},
            {"T_ShzVR060KazeiNogyo", "T_Shz10PerKazeiNogyo"},
            {"T_ShzVR060KazeiFudosan", "T_Shz10PerKazeiFudosan"},
            {"T_ShzVR060KazeiUriage", "T_Shz10PerKazeiUriage"},
            {"T_ShzVR060KazeiShiire", "T_Shz10PerKazeiShiire"}}
        Dim tableAndColumnPair As New Dictionary(Of String, String()) From {
            {"T_ShzVR060KazeiJigyo", New String() {
                    "JigyoKazeiName25", "JigyoKazeiName26", "JigyoKazeiName27", "JigyoKazeiName28", "JigyoKazeiName29", "JigyoKazeiName30"}},
            {"T_ShzVR060KazeiNogyo", New String() {
                    "NogyoKazeiName27", "NogyoKazeiName28", "NogyoKazeiName29"}},
            {"T_ShzVR060KazeiFudosan", New String() {
                    "FudosanKazeiName3", "FudosanKazeiName12"}},
            {"T_ShzVR060KazeiUriage", New String() {
                    "KazeiUriageShotokuName"}},
            {"T_ShzVR060KazeiShiire", New String() {
                    "KazeiShiireShotokuName"}}}
        For Each oldTable As String In oldTableAndNewTable.Keys
            Dim newTable As String = oldTableAndNewTable(oldTable)
            For Each columnName As String In tableAndColumnPair(oldTable)
                Dim value = ds.Tables(newTable).Rows(0)(columnName)
                ds.Tables(oldTable).Rows(0)(columnName) = value
            Next
            ds.Tables(oldTable).AcceptChanges()
        Next

        Return ds
    End Function

    ''' <summary>
    ''' Each of these public checks creates a new ShzDacCommon per call and returns its answer
    ''' unchanged. No logic of its own runs here.
    ''' </summary>
    Public Function Is5OkuOver(userContext As UserContextData, shinkokushoData As DataSet, fhyo2Data As DataSet) As Boolean
        Dim ShzDac As New Shz.DataAccess2005.ShzDacCommon
        Return ShzDac.Is5OkuOver(userContext, shinkokushoData, fhyo2Data)
    End Function

    Public Function Is8Per5OkuOver(ByVal userContext As UserContextData, baseData As DataSet, shinkokushoIppan8perData As DataSet, fhyo2Ippan8perData As DataSet, fhyo2_2Ippan8perData As DataSet) As Boolean
        Dim ShzDac As New Shz.DataAccess2005.ShzDacCommon
        Return ShzDac.Is8Per5OkuOver(userContext, baseData, shinkokushoIppan8perData, fhyo2Ippan8perData, fhyo2_2Ippan8perData)
    End Function

    Public Function Check5OkuOver(userContext As UserContextData, shinkokushoKbn As String, fromChukanShinkokuKikan As Object, toChukanShinkokuKikan As Object, fromKazeiKikan As Object, toKazeiKikan As Object, kazeiuriage As Decimal, menzeiuriage As Decimal) As Boolean
        Dim ShzDac As New Shz.DataAccess2005.ShzDacCommon
        ' Passes Nothing in the final position, where Check5OkuOver2 passes menzeikazeiuriage. The
        ' two wrappers differ only in that argument.
        Return ShzDac.Check5OkuOver(userContext, shinkokushoKbn, fromChukanShinkokuKikan, toChukanShinkokuKikan, fromKazeiKikan, toKazeiKikan, kazeiuriage, menzeiuriage, Nothing)
    End Function
    Public Function Check5OkuOver2(userContext As UserContextData, shinkokushoKbn As String, fromChukanShinkokuKikan As Object, toChukanShinkokuKikan As Object, fromKazeiKikan As Object, toKazeiKikan As Object, kazeiuriage As Decimal, menzeiuriage As Decimal, menzeikazeiuriage As Decimal) As Boolean
        Dim ShzDac As New Shz.DataAccess2005.ShzDacCommon
        Return ShzDac.Check5OkuOver(userContext, shinkokushoKbn, fromChukanShinkokuKikan, toChukanShinkokuKikan, fromKazeiKikan, toKazeiKikan, kazeiuriage, menzeiuriage, menzeikazeiuriage)
    End Function
    Public Function CheckKeigenTokurei(userContext As UserContextData, kazeiKbn As String, keigenTokurei5_1Kbn As Boolean, keigenTokurei5_2Kbn As Boolean, keigenTokurei5_3Kbn As Boolean, kazeiUriage As Decimal) As Boolean
        Dim ShzDac As New Shz.DataAccess2005.ShzDacCommon
        Return ShzDac.CheckKeigenTokurei(userContext, kazeiKbn, keigenTokurei5_1Kbn, keigenTokurei5_2Kbn, keigenTokurei5_3Kbn, kazeiUriage)
    End Function
    ''' <summary>
    ''' Null or empty input is returned as given. Only CR+LF pairs are removed, so a lone CR or LF
    ''' survives; for example, "x" &amp; vbCrLf &amp; "y" &amp; vbLf becomes "xy" &amp; vbLf.
    ''' </summary>
    Public Shared Function RemoveCrLf(ByVal originailValue As String) As String
        Dim value As String = originailValue
        If Not String.IsNullOrEmpty(originailValue) Then
            value = originailValue.Replace(vbCrLf, String.Empty)
        End If
        Return value
    End Function
End Class
