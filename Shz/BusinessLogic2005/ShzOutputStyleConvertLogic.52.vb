' Converts a single-record consumption-tax form between the older VR060 layout and the 10% layout
' for three tables in the shared dataResultDs dataset: real estate, sales and purchases. Each
' conversion method reads row 0 of its source table, creates a detached row for the target table,
' and passes both to CopyRowData with a dictionary of column-name pairs and the current user's ID.
' In every dictionary the first name belongs to the new row and the second to the source row;
' String.Empty marks a new-row column with no source column. Afterwards the method removes the
' target's first existing row, adds the new row, and commits the table with AcceptChanges.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzOutputStyleConvertLogic
    Inherits BusinessLogicBase

#Region "変換処理:全てをコピーして、１０％課税から消費、旧の項目別様式への補正"


    '不動産
#Region "表"

#Region "消費（旧）_課税不動産 → 10％_課税不動産"
    ''' <summary>
    ''' 消費（旧）_課税不動産 → 10％_課税不動産
    ''' </summary>
    ''' <param name="usercontext"></param>
    Private Sub Set10PerKazeiFudosanDataFromVR060KazeiFudosan(ByVal usercontext As UserContextData)

        '10％様式の課税不動産データを生成する準備
        Dim DataRowVR060 As DataRow = dataResultDs.ShzVR060KazeiFudosan.T_ShzVR060KazeiFudosan(0)
        ' Despite the VR060 in its name, this variable holds the 10% real-estate table. That table
        ' is the target of the copy; the VR060 row read above is only used as the source. Reading
        ' that source with index 0 assumes the VR060 real-estate table already holds a row.
        Dim dTableVR060 As Shz10PerKazeiFudosanData.T_Shz10PerKazeiFudosanDataTable = dataResultDs.Shz10PerKazeiFudosan.T_Shz10PerKazeiFudosan
        ' NewT_Shz10PerKazeiFudosanRow returns a row with the 10% table's schema that is not yet
        ' in the table. It can therefore be filled completely before any existing row is touched.
        Dim VR060NewDr As Shz10PerKazeiFudosanData.T_Shz10PerKazeiFudosanRow = dTableVR060.NewT_Shz10PerKazeiFudosanRow

        '10％課税不動産様式データを生成するためのコピー列マッピング辞書
        Dim dicMappingVR060 As New Dictionary(Of String, String) From
                {
                    {"JimushoID", "JimushoID"}, {"NaibuID", "NaibuID"},
                    {"FudosanKazei1A", "FudosanKazei1A"},
                    {"FudosanKazei1B", "FudosanKazei1B"},
                    {"FudosanKazei1C", "FudosanKazei1C"},
                    {"FudosanKazei1D", String.Empty},
                    {"FudosanKazei1E", String.Empty},
                    {"FudosanKazei1F", "FudosanKazei1F"},
                    {"FudosanKazei2A", "FudosanKazei2A"},
                    {"FudosanKazei2B", "FudosanKazei2B"},
                    {"FudosanKazei2C", "FudosanKazei2C"},
                    {"FudosanKazei2D", String.Empty},
                    {"FudosanKazei2E", String.Empty},
                    {"FudosanKazei2F", "FudosanKazei2F"},
                    {"FudosanKazeiName3", "FudosanKazeiName3"}, {"FudosanKazei3A", "FudosanKazei3A"}, {"FudosanKazei3B", "FudosanKazei3B"}, {"FudosanKazei3C", "FudosanKazei3C"}, {"FudosanKazei3D", String.Empty}, {"FudosanKazei3E", "FudosanKazei3D"}, {"FudosanKazei3F", "FudosanKazei3F"},
                    {"FudosanKazei4A", "FudosanKazei4A"}, {"FudosanKazei4B", "FudosanKazei4B"}, {"FudosanKazei4C", "FudosanKazei4C"}, {"FudosanKazei4D", String.Empty}, {"FudosanKazei4E", "FudosanKazei4D"}, {"FudosanKazei4F", "FudosanKazei4F"},
                    {"FudosanKazei5A", "FudosanKazei5A"}, {"FudosanKazei5B", "FudosanKazei5B"}, {"FudosanKazei5C", "FudosanKazei5C"}, {"FudosanKazei5D", String.Empty}, {"FudosanKazei5E", String.Empty}, {"FudosanKazei5F", "FudosanKazei5F"},
                    {"FudosanKazei6A", "FudosanKazei6A"}, {"FudosanKazei6B", "FudosanKazei6B"},
                    {"FudosanKazei7A", "FudosanKazei7A"}, {"FudosanKazei7C", "FudosanKazei7C"}, {"FudosanKazei7D", String.Empty}, {"FudosanKazei7E", String.Empty}, {"FudosanKazei7F", "FudosanKazei7F"},
                    {"FudosanKazei8A", "FudosanKazei8A"}, {"FudosanKazei8B", "FudosanKazei8B"},
                    {"FudosanKazei9A", "FudosanKazei9A"}, {"FudosanKazei9B", "FudosanKazei9B"},
                    {"FudosanKazei10A", "FudosanKazei10A"}, {"FudosanKazei10B", "FudosanKazei10B"}, {"FudosanKazei10C", "FudosanKazei10C"}, {"FudosanKazei10D", String.Empty}, {"FudosanKazei10E", String.Empty}, {"FudosanKazei10F", "FudosanKazei10F"},
                    {"FudosanKazei11A", "FudosanKazei11A"}, {"FudosanKazei11B", "FudosanKazei11B"}, {"FudosanKazei11C", "FudosanKazei11C"}, {"FudosanKazei11D", String.Empty}, {"FudosanKazei11E", String.Empty}, {"FudosanKazei11F", "FudosanKazei11F"},
                    {"FudosanKazeiName12", "FudosanKazeiName12"}, {"FudosanKazei12A", "FudosanKazei12A"}, {"FudosanKazei12B", "FudosanKazei12B"}, {"FudosanKazei12C", "FudosanKazei12C"}, {"FudosanKazei12D", String.Empty}, {"FudosanKazei12E", "FudosanKazei12D"}, {"FudosanKazei12F", "FudosanKazei12F"},
                    {"FudosanKazei13A", "FudosanKazei13A"}, {"FudosanKazei13B", "FudosanKazei13B"}, {"FudosanKazei13C", "FudosanKazei13C"}, {"FudosanKazei13D", String.Empty}, {"FudosanKazei13E", "FudosanKazei13D"}, {"FudosanKazei13F", "FudosanKazei13F"},
                    {"FudosanKazei14A", "FudosanKazei14A"}, {"FudosanKazei14B", "FudosanKazei14B"}, {"FudosanKazei14C", "FudosanKazei14C"}, {"FudosanKazei14D", String.Empty}, {"FudosanKazei14E", "FudosanKazei14D"}, {"FudosanKazei14F", "FudosanKazei14F"},
                    {"FudosanKazei15A", "FudosanKazei15A"}
                }
        ' Fills the new 10% row from the VR060 row using the pairs above. Items 3, 4, 12, 13 and
        ' 14 shift one column: each 10% E column takes the VR060 D column, and the 10% D column is
        ' paired with String.Empty. For example, a VR060 FudosanKazei12D of 3000 lands in the 10%
        ' FudosanKazei12E as 3000. Items 1, 2, 5, 7, 10 and 11 pair both D and E with
        ' String.Empty. Items 6, 8 and 9 list only A and B, item 7 has no B, and item 15 lists
        ' only A.
        CopyRowData(VR060NewDr, DataRowVR060, dicMappingVR060, usercontext.User.UserID)

        ' The form keeps its data in the first row, so the old row 0 is dropped before the new one
        ' goes in. On an empty table nothing is removed and the new row simply becomes row 0.
        ' Rows.RemoveAt takes the row out of the collection rather than marking it Deleted, so
        ' AcceptChanges is left no deleted row to process. Only index 0 is removed here.
        If 0 < dTableVR060.Rows.Count Then
            '既存のindex0の行を削除する
            dTableVR060.Rows.RemoveAt(0)
        End If
        ' The filled row is appended at the end of the collection. When the table held at most one
        ' row beforehand, the append makes it row 0, which is the index these conversion methods
        ' read from.
        dTableVR060.AddT_Shz10PerKazeiFudosanRow(VR060NewDr)
        ' AcceptChanges marks the new row Unchanged and clears the table's pending changes. Any
        ' later code that checks RowState or calls GetChanges will not see this conversion as an
        ' addition.
        dTableVR060.AcceptChanges()

    End Sub
#End Region

#Region "10％_課税売上 → 消費（旧）_課税総売上"
    ''' <summary>
    ''' 10％_課税売上 → 消費（旧）_課税売上（県消費税額、譲渡割額　利用無のためスキップしました。）
    ''' </summary>
    ''' <param name="usercontext"></param>
    Private Sub SetVR060KazeiUriageDataFrom10PerKazeiUriage(ByVal usercontext As UserContextData)

        '10％_課税売上から変換
        Dim DataRow51 As DataRow = dataResultDs.Shz10PerKazeiUriage.T_Shz10PerKazeiUriage(0)

        '旧VR060様式の課税売上データを生成する準備
        Dim dTable60 As ShzVR060KazeiUriageData.T_ShzVR060KazeiUriageDataTable = dataResultDs.ShzVR060KazeiUriage.T_ShzVR060KazeiUriage
        ' A detached VR060 sales row, filled by CopyRowData before it is added to dTable60. The
        ' source read above indexes row 0 directly, so the 10% sales table must already hold a row
        ' when this method runs.
        Dim KazeiUriage60NewDr As ShzVR060KazeiUriageData.T_ShzVR060KazeiUriageRow = dTable60.NewT_ShzVR060KazeiUriageRow

        '旧VR060課税売上様式データを生成するためのコピー列マッピング辞書
        Dim dicMapping60 As New Dictionary(Of String, String) From
            {
                {"JimushoID", "JimushoID"}, {"NaibuID", "NaibuID"},
                {"KazeiUriageKingaku1", "KazeiUriageKingaku1"}, {"KazeiUriageKingaku1D", "KazeiUriageKingaku1E"}, {"KazeiUriageKingaku1DKbn", "KazeiUriageKingaku1EKbn"}, {"KazeiUriageKingaku1F", "KazeiUriageKingaku1F"}, {"KazeiUriageKingaku1FKbn", "KazeiUriageKingaku1FKbn"},
                {"KazeiUriageKingaku2", "KazeiUriageKingaku2"}, {"KazeiUriageKingaku2D", "KazeiUriageKingaku2E"}, {"KazeiUriageKingaku2DKbn", "KazeiUriageKingaku2EKbn"}, {"KazeiUriageKingaku2F", "KazeiUriageKingaku2F"}, {"KazeiUriageKingaku2FKbn", "KazeiUriageKingaku2FKbn"},
                {"KazeiUriageKingaku3", "KazeiUriageKingaku3"}, {"KazeiUriageKingaku3D", "KazeiUriageKingaku3E"}, {"KazeiUriageKingaku3DKbn", "KazeiUriageKingaku3EKbn"}, {"KazeiUriageKingaku3F", "KazeiUriageKingaku3F"}, {"KazeiUriageKingaku3FKbn", "KazeiUriageKingaku3FKbn"}, {"KazeiUriageShotokuName", "KazeiUriageShotokuName"},
                {"KazeiUriageKingaku4", "KazeiUriageKingaku4"}, {"KazeiUriageKingaku4D", "KazeiUriageKingaku4E"}, {"KazeiUriageKingaku4F", "KazeiUriageKingaku4F"}, {"KazeiUriageKingaku4FKbn", "KazeiUriageKingaku4FKbn"},
                {"KazeiUriageKingaku5", "KazeiUriageKingaku5"}, {"KazeiUriageKingaku5D", "KazeiUriageKingaku5E"}, {"KazeiUriageKingaku5F", "KazeiUriageKingaku5F"}, {"KazeiUriageKingaku5FKbn", "KazeiUriageKingaku5FKbn"},
                {"KazeiUriageKingaku6", "KazeiUriageKingaku6"}, {"KazeiUriageKingaku6D", "KazeiUriageKingaku6E"}, {"KazeiUriageKingaku6F", "KazeiUriageKingaku6F"},
                {"KazeiUriageKingaku7", "KazeiUriageKingaku7"}, {"KazeiUriageKingaku7D", "KazeiUriageKingaku7E"}, {"KazeiUriageKingaku7F", "KazeiUriageKingaku7F"}, {"KazeiUriageKingaku7FKbn", "KazeiUriageKingaku7FKbn"},
                {"KazeiUriageKingaku8", "KazeiUriageKingaku8"}, {"KazeiUriageKingaku8D", "KazeiUriageKingaku8E"}, {"KazeiUriageKingaku8F", "KazeiUriageKingaku8F"}, {"KazeiUriageKingaku8FKbn", "KazeiUriageKingaku8FKbn"},
                {"KazeiUriageKingaku9", "KazeiUriageKingaku9"}, {"KazeiUriageKingaku9D", "KazeiUriageKingaku9E"}, {"KazeiUriageKingaku9F", "KazeiUriageKingaku9F"},
                {"KazeiUriageKingaku10", "KazeiUriageKingaku10"}, {"KazeiUriageKingaku10D", "KazeiUriageKingaku10E"}, {"KazeiUriageKingaku10F", "KazeiUriageKingaku10F"},
                {"KazeiUriageKariuke11", "KazeiUriageKariuke12"}, {"KazeiUriageZeikomi11", "KazeiUriageZeikomi12"}, {"KazeiUriageKingaku11", "KazeiUriageKingaku12"},
                {"KazeiUriageKariuke12", "KazeiUriageKariuke13"}, {"KazeiUriageZeikomi12", "KazeiUriageZeikomi13"}, {"KazeiUriageKingaku12", "KazeiUriageKingaku13"}
            }
        ' Each VR060 D column and its Kbn take the 10% E column and its Kbn, so no pair reads a
        ' 10% D column. VR060 items 11 and 12 take 10% items 12 and 13, which leaves 10% item 11
        ' unread. For example, a 10% KazeiUriageKingaku13 of 80000 becomes VR060
        ' KazeiUriageKingaku12, and a 10% KazeiUriageKingaku1E of 5000 becomes
        ' KazeiUriageKingaku1D. Items 4 and 5 list no D Kbn, items 6, 9 and 10 list no F Kbn, and
        ' no pair in this mapping uses String.Empty.
        CopyRowData(KazeiUriage60NewDr, DataRow51, dicMapping60, usercontext.User.UserID)

        ' Works the same way as the real-estate replacement: index 0 is removed only when the
        ' VR060 sales table is not empty, and no other row is removed.
        If 0 < dTable60.Rows.Count Then
            '既存のindex0の行を削除する
            dTable60.Rows.RemoveAt(0)
        End If
        ' Appending puts the converted row at row 0 when the table held at most one row. That is
        ' the row Set10PerKazeiUriageDataFromVR060KazeiUriage reads if it runs afterwards.
        dTable60.AddT_ShzVR060KazeiUriageRow(KazeiUriage60NewDr)
        ' Commits the replacement, so the new sales row carries no pending Added state.
        dTable60.AcceptChanges()

    End Sub
#End Region

#Region "消費（旧）_課税総売上 → 10％_課税売上"
    ''' <summary>
    ''' 消費（旧）_課税総売上 → 10％_課税売上
    ''' </summary>
    ''' <param name="usercontext"></param>
    Private Sub Set10PerKazeiUriageDataFromVR060KazeiUriage(ByVal usercontext As UserContextData)

        '旧VR060様式の課税総売上から変換
        Dim DataRowVR060 As DataRow = dataResultDs.ShzVR060KazeiUriage.T_ShzVR060KazeiUriage(0)
        ' Despite its VR060 name, this variable holds the 10% sales table, which is where the
        ' converted row goes. The VR060 row above is only read, at index 0, so the VR060 sales
        ' table must already hold a row.
        Dim dTableVR060 As Shz10PerKazeiUriageData.T_Shz10PerKazeiUriageDataTable = dataResultDs.Shz10PerKazeiUriage.T_Shz10PerKazeiUriage
        ' Detached 10% sales row; it is not part of dTableVR060 until it is added below.
        Dim UriageVR060NewDr As Shz10PerKazeiUriageData.T_Shz10PerKazeiUriageRow = dTableVR060.NewT_Shz10PerKazeiUriageRow

        '10％課税売上様式データを生成するためのコピー列マッピング辞書
        Dim dicMappingVR060 As New Dictionary(Of String, String) From
                {
                    {"JimushoID", "JimushoID"}, {"NaibuID", "NaibuID"},
                    {"KazeiUriageKingaku1", "KazeiUriageKingaku1"}, {"KazeiUriageKingaku1D", String.Empty}, {"KazeiUriageKingaku1DKbn", String.Empty}, {"KazeiUriageKingaku1E", "KazeiUriageKingaku1D"}, {"KazeiUriageKingaku1EKbn", "KazeiUriageKingaku1DKbn"}, {"KazeiUriageKingaku1F", "KazeiUriageKingaku1F"}, {"KazeiUriageKingaku1FKbn", "KazeiUriageKingaku1FKbn"},
                    {"KazeiUriageKingaku2", "KazeiUriageKingaku2"}, {"KazeiUriageKingaku2D", String.Empty}, {"KazeiUriageKingaku2DKbn", String.Empty}, {"KazeiUriageKingaku2E", "KazeiUriageKingaku2D"}, {"KazeiUriageKingaku2EKbn", "KazeiUriageKingaku2DKbn"}, {"KazeiUriageKingaku2F", "KazeiUriageKingaku2F"}, {"KazeiUriageKingaku2FKbn", "KazeiUriageKingaku2FKbn"},
                    {"KazeiUriageKingaku3", "KazeiUriageKingaku3"}, {"KazeiUriageKingaku3D", String.Empty}, {"KazeiUriageKingaku3DKbn", String.Empty}, {"KazeiUriageKingaku3E", "KazeiUriageKingaku3D"}, {"KazeiUriageKingaku3EKbn", "KazeiUriageKingaku3DKbn"}, {"KazeiUriageKingaku3F", "KazeiUriageKingaku3F"}, {"KazeiUriageKingaku3FKbn", "KazeiUriageKingaku3FKbn"}, {"KazeiUriageShotokuName", "KazeiUriageShotokuName"},
                    {"KazeiUriageKingaku4", "KazeiUriageKingaku4"}, {"KazeiUriageKingaku4D", String.Empty}, {"KazeiUriageKingaku4E", "KazeiUriageKingaku4D"}, {"KazeiUriageKingaku4F", "KazeiUriageKingaku4F"}, {"KazeiUriageKingaku4FKbn", "KazeiUriageKingaku4FKbn"},
                    {"KazeiUriageKingaku5", "KazeiUriageKingaku5"}, {"KazeiUriageKingaku5D", String.Empty}, {"KazeiUriageKingaku5E", "KazeiUriageKingaku5D"}, {"KazeiUriageKingaku5F", "KazeiUriageKingaku5F"}, {"KazeiUriageKingaku5FKbn", "KazeiUriageKingaku5FKbn"},
                    {"KazeiUriageKingaku6", "KazeiUriageKingaku6"}, {"KazeiUriageKingaku6D", String.Empty}, {"KazeiUriageKingaku6E", "KazeiUriageKingaku6D"}, {"KazeiUriageKingaku6F", "KazeiUriageKingaku6F"},
                    {"KazeiUriageKingaku7", "KazeiUriageKingaku7"}, {"KazeiUriageKingaku7D", String.Empty}, {"KazeiUriageKingaku7E", "KazeiUriageKingaku7D"}, {"KazeiUriageKingaku7F", "KazeiUriageKingaku7F"}, {"KazeiUriageKingaku7FKbn", "KazeiUriageKingaku7FKbn"},
                    {"KazeiUriageKingaku8", "KazeiUriageKingaku8"}, {"KazeiUriageKingaku8D", String.Empty}, {"KazeiUriageKingaku8E", "KazeiUriageKingaku8D"}, {"KazeiUriageKingaku8F", "KazeiUriageKingaku8F"}, {"KazeiUriageKingaku8FKbn", "KazeiUriageKingaku8FKbn"},
                    {"KazeiUriageKingaku9", "KazeiUriageKingaku9"}, {"KazeiUriageKingaku9D", String.Empty}, {"KazeiUriageKingaku9E", "KazeiUriageKingaku9D"}, {"KazeiUriageKingaku9F", "KazeiUriageKingaku9F"},
                    {"KazeiUriageKingaku10", "KazeiUriageKingaku10"}, {"KazeiUriageKingaku10D", String.Empty}, {"KazeiUriageKingaku10E", "KazeiUriageKingaku10D"}, {"KazeiUriageKingaku10F", "KazeiUriageKingaku10F"},
                    {"KazeiUriageKariuke11", String.Empty}, {"KazeiUriageZeikomi11", String.Empty}, {"KazeiUriageKingaku11", String.Empty},
                    {"KazeiUriageKariuke12", "KazeiUriageKariuke11"}, {"KazeiUriageZeikomi12", "KazeiUriageZeikomi11"}, {"KazeiUriageKingaku12", "KazeiUriageKingaku11"},
                    {"KazeiUriageKariuke13", "KazeiUriageKariuke12"}, {"KazeiUriageZeikomi13", "KazeiUriageZeikomi12"}, {"KazeiUriageKingaku13", "KazeiUriageKingaku12"}
                }

        ' Mirrors the pairs in SetVR060KazeiUriageDataFrom10PerKazeiUriage. Each 10% E column and
        ' its Kbn take the VR060 D column and its Kbn. The 10% D columns, their Kbn and item 11
        ' are paired with String.Empty. 10% items 12 and 13 take VR060 items 11 and 12. Traced
        ' both ways, a 10% KazeiUriageKingaku13 of 80000 becomes VR060 KazeiUriageKingaku12 and
        ' returns as KazeiUriageKingaku13. Values in the 10% D columns and item 11 are not carried
        ' through the VR060 row.
        CopyRowData(UriageVR060NewDr, DataRowVR060, dicMappingVR060, usercontext.User.UserID)
        ' Source and target are different tables, so removing the old 10% row cannot disturb the
        ' VR060 row that was just copied from. Only index 0 is removed, and only when the table
        ' has a row.
        If 0 < dTableVR060.Rows.Count Then
            '既存のindex0の行を削除する
            dTableVR060.Rows.RemoveAt(0)
        End If
        ' Appended after the removal, so the new row is row 0 when the 10% sales table held at
        ' most one row; SetVR060KazeiUriageDataFrom10PerKazeiUriage reads that index.
        dTableVR060.AddT_Shz10PerKazeiUriageRow(UriageVR060NewDr)
        ' Marks the new 10% sales row Unchanged, so the table shows no pending additions
        ' afterwards.
        dTableVR060.AcceptChanges()

    End Sub
#End Region

#End Region

#Region "71号に変換する"

#Region "10％_課税仕入 → 消費（旧）_課税仕入"
    ''' <summary>
    ''' 10％_課税仕入 → 消費（旧）_課税仕入
    ''' </summary>
    ''' <param name="usercontext"></param>
    Private Sub SetVR060KazeiShiireDataFrom10PerKazeiShiire(ByVal usercontext As UserContextData)

        '10％_課税仕入から変換
        Dim DataRowVR60 As DataRow = dataResultDs.Shz10PerKazeiShiire.T_Shz10PerKazeiShiire(0)
        ' Target is the VR060 purchase table; the 10% purchase row read above at index 0 is only
        ' the source and must exist.
        Dim dTableVR60 As ShzVR060KazeiShiireData.T_ShzVR060KazeiShiireDataTable = dataResultDs.ShzVR060KazeiShiire.T_ShzVR060KazeiShiire
        ' Detached VR060 purchase row that is filled before it joins dTableVR60.
        Dim ShiireVR60NewDr As ShzVR060KazeiShiireData.T_ShzVR060KazeiShiireRow = dTableVR60.NewT_ShzVR060KazeiShiireRow

        '旧VR060課税仕入様式データを生成するためのコピー列マッピング辞書
        Dim dicMappingVR60 As New Dictionary(Of String, String) From
                                    {
                                        {"JimushoID", "JimushoID"}, {"NaibuID", "NaibuID"},
                                        {"KazeiShiireKingaku1", "KazeiShiireKingaku1"},
                                        {"KazeiShiireKingaku1D", "KazeiShiireKingaku1E"},
                                        {"KazeiShiireKingaku1DKbn", "KazeiShiireKingaku1EKbn"},
                                        {"KazeiShiireKingaku1E", String.Empty},
                                        {"KazeiShiireKingaku1EKbn", String.Empty},
                                        {"KazeiShiireKingaku1F", "KazeiShiireKingaku1F"},
                                        {"KazeiShiireKingaku1FKbn", "KazeiShiireKingaku1FKbn"},
                                        {"KazeiShiireKingaku1G", String.Empty},
                                        {"KazeiShiireKingaku1GKbn", String.Empty},
                                        {"KazeiShiireKingaku2", "KazeiShiireKingaku2"},
                                        {"KazeiShiireKingaku2D", "KazeiShiireKingaku2E"},
                                        {"KazeiShiireKingaku2DKbn", "KazeiShiireKingaku2EKbn"},
                                        {"KazeiShiireKingaku2E", String.Empty},
                                        {"KazeiShiireKingaku2EKbn", String.Empty},
                                        {"KazeiShiireKingaku2F", "KazeiShiireKingaku2F"},
                                        {"KazeiShiireKingaku2FKbn", "KazeiShiireKingaku2FKbn"},
                                        {"KazeiShiireKingaku2G", String.Empty},
                                        {"KazeiShiireKingaku2GKbn", String.Empty},
                                        {"KazeiShiireKingaku3", "KazeiShiireKingaku3"},
                                        {"KazeiShiireKingaku3D", "KazeiShiireKingaku3E"},
                                        {"KazeiShiireKingaku3DKbn", "KazeiShiireKingaku3EKbn"},
                                        {"KazeiShiireKingaku3E", String.Empty},
                                        {"KazeiShiireKingaku3EKbn", String.Empty},
                                        {"KazeiShiireKingaku3F", "KazeiShiireKingaku3F"},
                                        {"KazeiShiireKingaku3FKbn", "KazeiShiireKingaku3FKbn"},
                                        {"KazeiShiireKingaku3G", String.Empty},
                                        {"KazeiShiireKingaku3GKbn", String.Empty},
                                        {"KazeiShiireShotokuName", "KazeiShiireShotokuName"},
                                        {"KazeiShiireKingaku4", "KazeiShiireKingaku4"},
                                        {"KazeiShiireKingaku4D", "KazeiShiireKingaku4E"},
                                        {"KazeiShiireKingaku4E", String.Empty},
                                        {"KazeiShiireKingaku4F", "KazeiShiireKingaku4F"},
                                        {"KazeiShiireKingaku4G", String.Empty},
                                        {"KazeiShiireKingaku5", "KazeiShiireKingaku5"},
                                        {"KazeiShiireKingaku5D", "KazeiShiireKingaku5E"},
                                        {"KazeiShiireKingaku5E", String.Empty},
                                        {"KazeiShiireKingaku5F", "KazeiShiireKingaku5F"},
                                        {"KazeiShiireKingaku5G", String.Empty},
                                        {"KazeiShiireKingaku6", "KazeiShiireKingaku6"},
                                        {"KazeiShiireKingaku6D", "KazeiShiireKingaku6E"},
                                        {"KazeiShiireKingaku6E", String.Empty},
                                        {"KazeiShiireKingaku6F", "KazeiShiireKingaku6F"},
                                        {"KazeiShiireKingaku6G", String.Empty},
                                        {"KazeiShiireKingaku7", "KazeiShiireKingaku7"},
                                        {"KazeiShiireKingaku7D", "KazeiShiireKingaku7E"},
                                        {"KazeiShiireKingaku7E", String.Empty},
                                        {"KazeiShiireKingaku7F", "KazeiShiireKingaku7F"},
                                        {"KazeiShiireKingaku7G", String.Empty},
                                        {"KazeiShiireKingaku8", "KazeiShiireKingaku8"},
                                        {"KazeiShiireKingaku8D", "KazeiShiireKingaku8E"},
                                        {"KazeiShiireKingaku8E", String.Empty},
                                        {"KazeiShiireKingaku8F", "KazeiShiireKingaku8F"},
                                        {"KazeiShiireKingaku8G", String.Empty},
                                        {"KazeiShiireKingaku9", "KazeiShiireKingaku9"},
                                        {"KazeiShiireKingaku9D", "KazeiShiireKingaku9E"},
                                        {"KazeiShiireKingaku9E", String.Empty},
                                        {"KazeiShiireKingaku9F", "KazeiShiireKingaku9F"},
                                        {"KazeiShiireKingaku9G", String.Empty},
                                        {"KazeiShiireKingaku10", "KazeiShiireKingaku10"},
                                        {"KazeiShiireKingaku10D", "KazeiShiireKingaku10E"},
                                        {"KazeiShiireKingaku10E", String.Empty},
                                        {"KazeiShiireKingaku10F", "KazeiShiireKingaku10F"},
                                        {"KazeiShiireKingaku10G", String.Empty},
                                        {"KazeiShiireKaribarai11", "KazeiShiireKaribarai12"},
                                        {"KazeiShiireZeikomi11", "KazeiShiireZeikomi12"},
                                        {"KazeiShiireKingaku11", "KazeiShiireKingaku12"},
                                        {"KazeiShiireKaribarai12", "KazeiShiireKaribarai13"},
                                        {"KazeiShiireZeikomi12", "KazeiShiireZeikomi13"},
                                        {"KazeiShiireKingaku12", "KazeiShiireKingaku13"},
                                        {"KazeiShiireKaribarai13", String.Empty},
                                        {"KazeiShiireZeikomi13", String.Empty},
                                        {"KazeiShiireKingaku13", String.Empty},
                                        {"KazeiShiireKaribarai14", String.Empty},
                                        {"KazeiShiireZeikomi14", String.Empty},
                                        {"KazeiShiireKingaku14", String.Empty}
                                        }

        ' Each VR060 D column and its Kbn take the 10% E column and its Kbn. VR060 items 11 and 12
        ' take 10% items 12 and 13. The VR060 E and G names, their Kbn, and items 13 and 14 are
        ' paired with String.Empty. For example, a 10% KazeiShiireKaribarai12 of 1200 becomes
        ' VR060 KazeiShiireKaribarai11. No pair reads the 10% D columns or 10% item 11. Items 4 to
        ' 10 list no D Kbn, and items 6, 9 and 10 list no F Kbn either.
        CopyRowData(ShiireVR60NewDr, DataRowVR60, dicMappingVR60, usercontext.User.UserID)
        ' The same single-row replacement as the other conversions. The first VR060 purchase row
        ' is removed outright, and nothing is removed when the table is empty.
        If 0 < dTableVR60.Rows.Count Then
            '既存のindex0の行を削除する
            dTableVR60.Rows.RemoveAt(0)
        End If
        ' The appended row becomes row 0 when the table held at most one row;
        ' Set10PerKazeiShiireDataFromVR060KazeiShiire reads that index.
        dTableVR60.AddT_ShzVR060KazeiShiireRow(ShiireVR60NewDr)
        ' Commits the table, so the converted purchase row is Unchanged rather than Added.
        dTableVR60.AcceptChanges()

    End Sub
#End Region

#Region "消費（旧）_課税仕入 → 10％_課税仕入"
    ''' <summary>
    ''' 消費（旧）_課税仕入 → 10％_課税仕入
    ''' </summary>
    ''' <param name="usercontext"></param>
    Private Sub Set10PerKazeiShiireDataFromVR060KazeiShiire(ByVal usercontext As UserContextData)

        '10％様式の課税仕入データを生成する準備
        Dim DataRowVR60 As DataRow = dataResultDs.ShzVR060KazeiShiire.T_ShzVR060KazeiShiire(0)
        ' Despite its VR060 name, this variable holds the 10% purchase table that receives the
        ' converted row. The source VR060 purchase table must hold a row at index 0.
        Dim dTableVR60 As Shz10PerKazeiShiireData.T_Shz10PerKazeiShiireDataTable = dataResultDs.Shz10PerKazeiShiire.T_Shz10PerKazeiShiire
        ' Detached 10% purchase row; the existing rows of dTableVR60 are left untouched until the
        ' removal below.
        Dim VR60NewDr As Shz10PerKazeiShiireData.T_Shz10PerKazeiShiireRow = dTableVR60.NewT_Shz10PerKazeiShiireRow

        '10％課税仕入様式データを生成するためのコピー列マッピング辞書
        Dim dicMappingVR60 As New Dictionary(Of String, String) From
                                    {
                                        {"JimushoID", "JimushoID"}, {"NaibuID", "NaibuID"},
                                        {"KazeiShiireKingaku1", "KazeiShiireKingaku1"},
                                        {"KazeiShiireKingaku1D", String.Empty},
                                        {"KazeiShiireKingaku1DKbn", String.Empty},
                                        {"KazeiShiireKingaku1E", "KazeiShiireKingaku1D"},
                                        {"KazeiShiireKingaku1EKbn", "KazeiShiireKingaku1DKbn"},
                                        {"KazeiShiireKingaku1F", "KazeiShiireKingaku1F"},
                                        {"KazeiShiireKingaku1FKbn", "KazeiShiireKingaku1FKbn"},
                                        {"KazeiShiireKingaku2", "KazeiShiireKingaku2"},
                                        {"KazeiShiireKingaku2D", String.Empty},
                                        {"KazeiShiireKingaku2DKbn", String.Empty},
                                        {"KazeiShiireKingaku2E", "KazeiShiireKingaku2D"},
                                        {"KazeiShiireKingaku2EKbn", "KazeiShiireKingaku2DKbn"},
                                        {"KazeiShiireKingaku2F", "KazeiShiireKingaku2F"},
                                        {"KazeiShiireKingaku2FKbn", "KazeiShiireKingaku2FKbn"},
                                        {"KazeiShiireKingaku3", "KazeiShiireKingaku3"},
                                        {"KazeiShiireKingaku3D", String.Empty},
                                        {"KazeiShiireKingaku3DKbn", String.Empty},
                                        {"KazeiShiireKingaku3E", "KazeiShiireKingaku3D"},
                                        {"KazeiShiireKingaku3EKbn", "KazeiShiireKingaku3DKbn"},
                                        {"KazeiShiireKingaku3F", "KazeiShiireKingaku3F"},
                                        {"KazeiShiireKingaku3FKbn", "KazeiShiireKingaku3FKbn"},
                                        {"KazeiShiireShotokuName", "KazeiShiireShotokuName"},
                                        {"KazeiShiireKingaku4", "KazeiShiireKingaku4"},
                                        {"KazeiShiireKingaku4D", String.Empty},
                                        {"KazeiShiireKingaku4E", "KazeiShiireKingaku4D"},
                                        {"KazeiShiireKingaku4F", "KazeiShiireKingaku4F"},
                                        {"KazeiShiireKingaku4FKbn", String.Empty},
                                        {"KazeiShiireKingaku5", "KazeiShiireKingaku5"},
                                        {"KazeiShiireKingaku5D", String.Empty},
                                        {"KazeiShiireKingaku5E", "KazeiShiireKingaku5D"},
                                        {"KazeiShiireKingaku5F", "KazeiShiireKingaku5F"},
                                        {"KazeiShiireKingaku5FKbn", String.Empty},
                                        {"KazeiShiireKingaku6", "KazeiShiireKingaku6"},
                                        {"KazeiShiireKingaku6D", String.Empty},
                                        {"KazeiShiireKingaku6E", "KazeiShiireKingaku6D"},
                                        {"KazeiShiireKingaku6F", "KazeiShiireKingaku6F"},
                                        {"KazeiShiireKingaku7", "KazeiShiireKingaku7"},
                                        {"KazeiShiireKingaku7D", String.Empty},
                                        {"KazeiShiireKingaku7E", "KazeiShiireKingaku7D"},
                                        {"KazeiShiireKingaku7F", "KazeiShiireKingaku7F"},
                                        {"KazeiShiireKingaku7FKbn", String.Empty},
                                        {"KazeiShiireKingaku8", "KazeiShiireKingaku8"},
                                        {"KazeiShiireKingaku8D", String.Empty},
                                        {"KazeiShiireKingaku8E", "KazeiShiireKingaku8D"},
                                        {"KazeiShiireKingaku8F", "KazeiShiireKingaku8F"},
                                        {"KazeiShiireKingaku8FKbn", String.Empty},
                                        {"KazeiShiireKingaku9", "KazeiShiireKingaku9"},
                                        {"KazeiShiireKingaku9D", String.Empty},
                                        {"KazeiShiireKingaku9E", "KazeiShiireKingaku9D"},
                                        {"KazeiShiireKingaku9F", "KazeiShiireKingaku9F"},
                                        {"KazeiShiireKingaku10", "KazeiShiireKingaku10"},
                                        {"KazeiShiireKingaku10D", String.Empty},
                                        {"KazeiShiireKingaku10E", "KazeiShiireKingaku10D"},
                                        {"KazeiShiireKingaku10F", "KazeiShiireKingaku10F"},
                                        {"KazeiShiireKaribarai11", String.Empty},
                                        {"KazeiShiireZeikomi11", String.Empty},
                                        {"KazeiShiireKingaku11", String.Empty},
                                        {"KazeiShiireKaribarai12", "KazeiShiireKaribarai11"},
                                        {"KazeiShiireZeikomi12", "KazeiShiireZeikomi11"},
                                        {"KazeiShiireKingaku12", "KazeiShiireKingaku11"},
                                        {"KazeiShiireKaribarai13", "KazeiShiireKaribarai12"},
                                        {"KazeiShiireZeikomi13", "KazeiShiireZeikomi12"},
                                        {"KazeiShiireKingaku13", "KazeiShiireKingaku12"}
                                        }

        ' For amounts this mirrors the pairs in SetVR060KazeiShiireDataFrom10PerKazeiShiire: 10% E
        ' columns take VR060 D columns, 10% D columns and item 11 have no source, and 10% items 12
        ' and 13 take VR060 items 11 and 12. The F Kbn names of items 4, 5, 7 and 8 are paired
        ' with String.Empty, while items 1 to 3 keep their D-to-E and F Kbn pairings. No pair
        ' reads a VR060 E or G column, so whatever those columns hold stays out of the 10% row.
        CopyRowData(VR60NewDr, DataRowVR60, dicMappingVR60, usercontext.User.UserID)

        ' Removes only the first 10% purchase row, and only if one exists. Because the source is a
        ' different table, this cannot affect the VR060 row already copied.
        If 0 < dTableVR60.Rows.Count Then
            '既存のindex0の行を削除する
            dTableVR60.Rows.RemoveAt(0)
        End If
        ' Appended last, so the new row sits at index 0 whenever the table held at most one row
        ' before the removal.
        dTableVR60.AddT_Shz10PerKazeiShiireRow(VR60NewDr)
        ' AcceptChanges leaves the new 10% purchase row Unchanged and clears the table's pending
        ' change state.
        dTableVR60.AcceptChanges()

    End Sub
#End Region

#End Region

#End Region

End Class
