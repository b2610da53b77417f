' Transfers a single record between pairs of typed tax-form tables held in the shared result
' dataset dataResultDs: from the 10% purchase table to the V27-2 table, both ways between the 10%
' and 8% purchase tables, and both ways between the VR030 Fhyo2_1 and Fhyo2_3 tables. Every method
' follows the same sequence. It reads row 0 of the source table and creates a detached destination
' row. It then builds a dictionary keyed by destination column name, whose value names the source
' column or is String.Empty, and hands both rows, the map and the user ID to CopyRowData.
' Afterwards the destination's first existing row, if any, is removed, the new row is added, and
' AcceptChanges commits the table. The source table must therefore already hold a row, and each
' call replaces the destination's leading row rather than appending to it.
#Region "Imports句"

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005

#End Region

Partial Public Class ShzOutputStyleConvertLogic
    Inherits BusinessLogicBase

#Region "メンバ"

#End Region

    ''' <summary>
    ''' V27-2仕入控除データセット()
    ''' </summary>
    ''' <param name="usercontext">ユーザーコンテキスト</param>
    ''' <remarks>
    ''' 10%消費税　⇒V27-2仕入(エクセル統合時、項目追加)
    ''' </remarks>
    Private Sub SetV272KazeiShiireDataFrom10PerKazeiShiire(ByVal usercontext As UserContextData)

        ' Indexing row 0 requires the 10% table to hold at least one row; on an empty table the
        ' typed indexer throws before the destination is touched. Only this first row is read and
        ' any further rows are ignored.
        Dim srcRowData As DataRow = Me.dataResultDs.Shz10PerKazeiShiire.T_Shz10PerKazeiShiire(0)

        ' The destination is taken from the same dataset, so the replaced row is what any later
        ' reader of dataResultDs sees.
        Dim outputDataTable As ShzV272KazeiShiireData.T_ShzV272KazeiShiireDataTable = Me.dataResultDs.ShzV272KazeiShiire.T_ShzV272KazeiShiire
        ' The new row has the table's schema and column defaults but is detached until the Add
        ' call below, so the removal step in between cannot affect it.
        Dim outputDataRow As ShzV272KazeiShiireData.T_ShzV272KazeiShiireRow = outputDataTable.NewT_ShzV272KazeiShiireRow

        ' Keys are V27-2 column names and values the 10% column to read. The 10% D columns land on
        ' every third amount (1D to 3, 2D to 6, 3D to 9), then 4D through 10D fill amounts 10
        ' through 16 one-to-one, so Kingaku12 takes 6D. Amounts 1, 2, 4, 5, 7 and 8 and their Kbn
        ' columns are given String.Empty. The 11-suffixed columns supply Karibarai, 16Zeikomi and
        ' Kingaku17.
        Dim changeItemNames As New Dictionary(Of String, String) From {
            {"JimushoID", "JimushoID"},
            {"NaibuID", "NaibuID"},
            {"KazeiShiireKingaku1", String.Empty},
            {"KazeiShiireKingaku1Kbn", String.Empty},
            {"KazeiShiireKingaku2", String.Empty},
            {"KazeiShiireKingaku2Kbn", String.Empty},
            {"KazeiShiireKingaku3", "KazeiShiireKingaku1D"},
            {"KazeiShiireKingaku4", String.Empty},
            {"KazeiShiireKingaku4Kbn", String.Empty},
            {"KazeiShiireKingaku5", String.Empty},
            {"KazeiShiireKingaku5Kbn", String.Empty},
            {"KazeiShiireKingaku6", "KazeiShiireKingaku2D"},
            {"KazeiShiireKingaku7", String.Empty},
            {"KazeiShiireKingaku7Kbn", String.Empty},
            {"KazeiShiireKingaku8", String.Empty},
            {"KazeiShiireKingaku8Kbn", String.Empty},
            {"KazeiShiireKingaku9", "KazeiShiireKingaku3D"},
            {"KazeiShiireShotokuName", "KazeiShiireShotokuName"},
            {"KazeiShiireKingaku10", "KazeiShiireKingaku4D"},
            {"KazeiShiireKingaku11", "KazeiShiireKingaku5D"},
            {"KazeiShiireKingaku12", "KazeiShiireKingaku6D"},
            {"KazeiShiireKingaku13", "KazeiShiireKingaku7D"},
            {"KazeiShiireKingaku14", "KazeiShiireKingaku8D"},
            {"KazeiShiireKingaku15", "KazeiShiireKingaku9D"},
            {"KazeiShiireKingaku16", "KazeiShiireKingaku10D"},
            {"KazeiShiireKaribarai", "KazeiShiireKaribarai11"},
            {"KazeiShiire16Zeikomi", "KazeiShiireZeikomi11"},
            {"KazeiShiireKingaku17", "KazeiShiireKingaku11"}
        }

        '行データコピー
        Me.CopyRowData(outputDataRow, srcRowData, changeItemNames, usercontext.User.UserID)

        '第1行の値をが空行を削除
        If 0 < outputDataTable.Rows.Count Then
            ' Only index 0 is removed; if the table held two rows, the second remains and ends up
            ' ahead of the new row.
            outputDataTable.Rows.RemoveAt(0)
        End If

        ' Adding after the removal leaves the replacement at index 0 when the table held at most
        ' one row, which is the position the (0) reads in this class use.
        outputDataTable.AddT_ShzV272KazeiShiireRow(outputDataRow)
        ' AcceptChanges marks the added row Unchanged and drops the removed row for good, so
        ' GetChanges on this table then reports nothing and RejectChanges can no longer bring the
        ' old row back.
        outputDataTable.AcceptChanges()

    End Sub

    ''' <summary>
    ''' 10%消費税添付資料⑥　課税仕入データセット()
    ''' </summary>
    ''' <param name="usercontext">ユーザーコンテキスト</param>
    ''' <remarks>
    ''' 8％消費税⇒10％消費税
    ''' </remarks>
    Private Sub Set10PerKazeiShiireDataFrom8PerKazeiShiire(ByVal usercontext As UserContextData)

        ' Reads the 8% table's first row, which must exist. Unlike the V27-2 transfer, the column
        ' map here is derived from the destination's own schema instead of being written out.
        Dim srcRowData As DataRow = Me.dataResultDs.Shz8perKazeiShiire.T_Shz8perKazeiShiire(0)

        Dim outputDataTable As Shz10PerKazeiShiireData.T_Shz10PerKazeiShiireDataTable = Me.dataResultDs.Shz10PerKazeiShiire.T_Shz10PerKazeiShiire
        Dim outputDataRow As Shz10PerKazeiShiireData.T_Shz10PerKazeiShiireRow = outputDataTable.NewT_Shz10PerKazeiShiireRow

        ' Starts empty and is filled from the output table's columns below, so every destination
        ' column except the two excluded ones becomes a key.
        Dim changeItemNames As New Dictionary(Of String, String)

        For Each col As DataColumn In outputDataTable.Columns
            ' RowVersion and LastUpdateTime are kept out of the map, so CopyRowData receives no
            ' entry for either column.
            If Not {"RowVersion", "LastUpdateTime"}.Contains(col.ColumnName) Then
                ' Each remaining column gets String.Empty as its source. Add throws on a repeated
                ' key, but a DataTable does not allow two columns with the same name, so each name
                ' arrives once.
                changeItemNames.Add(col.ColumnName, String.Empty)
            End If
        Next
        '同一項目名
        changeItemNames("JimushoID") = "JimushoID"
        ' Indexer assignment overwrites the empty entry, or adds the key if the destination lacks
        ' that column. After these three lines, JimushoID, NaibuID and KazeiShiireShotokuName are
        ' the only keys naming a source column. For example, a destination with those three plus
        ' two amount columns yields five keys: three sourced from the same-named column and two
        ' mapped to String.Empty.
        changeItemNames("NaibuID") = "NaibuID"
        changeItemNames("KazeiShiireShotokuName") = "KazeiShiireShotokuName"

        '行データコピー
        Me.CopyRowData(outputDataRow, srcRowData, changeItemNames, usercontext.User.UserID)

        '業種加算事業項目CR-LF再設定
        Me.RemoveColumnValueCrLf(outputDataRow, "KazeiShiireShotokuName")

        '第1行の値をが空行を削除
        If 0 < outputDataTable.Rows.Count Then
            outputDataTable.Rows.RemoveAt(0)
        End If

        ' KazeiShiireShotokuName has already gone through RemoveColumnValueCrLf at this point, so
        ' the row enters the table in its final form.
        outputDataTable.AddT_Shz10PerKazeiShiireRow(outputDataRow)
        ' The 10% table ends with the new row in the Unchanged state and no trace of the row it
        ' replaced.
        outputDataTable.AcceptChanges()

    End Sub

    ''' <summary>
    ''' 10%消費税　⇒　8%消費税転記
    ''' </summary>
    ''' <param name="usercontext">ユーザーコンテキスト</param>
    ''' <remarks></remarks>
    Private Sub Set8PerKazeiShiireDataFrom10PerKazeiShiire(ByVal usercontext As UserContextData)

        ' Reverse of the 8%-to-10% transfer. It reads the 10% table's first row, which must exist.
        ' When that table held at most one row before Set10PerKazeiShiireDataFrom8PerKazeiShiire
        ' ran, this is the row that method added.
        Dim srcRowData As DataRow = Me.dataResultDs.Shz10PerKazeiShiire.T_Shz10PerKazeiShiire(0)

        Dim outputDataTable As Shz8perKazeiShiireData.T_Shz8perKazeiShiireDataTable = Me.dataResultDs.Shz8perKazeiShiire.T_Shz8perKazeiShiire
        Dim outputDataRow As Shz8perKazeiShiireData.T_Shz8perKazeiShiireRow = outputDataTable.NewT_Shz8perKazeiShiireRow

        Dim changeItemNames As New Dictionary(Of String, String)

        ' Same schema-driven map as the 8%-to-10% transfer, but keyed by the 8% table's columns,
        ' so only the three same-named columns below get a source.
        For Each col As DataColumn In outputDataTable.Columns
            If Not {"RowVersion", "LastUpdateTime"}.Contains(col.ColumnName) Then
                changeItemNames.Add(col.ColumnName, String.Empty)
            End If
        Next
        '同一項目名
        changeItemNames("JimushoID") = "JimushoID"
        changeItemNames("NaibuID") = "NaibuID"
        changeItemNames("KazeiShiireShotokuName") = "KazeiShiireShotokuName"

        '行データコピー
        Me.CopyRowData(outputDataRow, srcRowData, changeItemNames, usercontext.User.UserID)
        ' Assigned after CopyRowData, so the string "1" replaces whatever the copy left here. The
        ' column is a typed property of the 8% row and is not one of the two excluded names, so
        ' the map above listed it with String.Empty.
        outputDataRow.KazeiShiireZeiTekiyoKbn = "1"

        '第1行の値をが空行を削除
        If 0 < outputDataTable.Rows.Count Then
            outputDataTable.Rows.RemoveAt(0)
        End If

        ' The 8% row is added only after the flag is set, so the stored row always carries "1" in
        ' KazeiShiireZeiTekiyoKbn.
        outputDataTable.AddT_Shz8perKazeiShiireRow(outputDataRow)
        outputDataTable.AcceptChanges()

    End Sub

#Region "VR030様式３頁転記"

    ''' <summary>
    ''' VR030Fhyo2_1_IppanデータセットからVR030Fhyo2_3_Ippanデータセットへの転記
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <remarks></remarks>
    Private Sub SetVR030Fhyo2_3IppanDataFromVR030Fhyo2_1Ippan(ByVal userContext As UserContextData)

        ' Reads the Fhyo2_1 table's first row, which must exist before this transfer runs.
        Dim srcRowData As DataRow = Me.dataResultDs.ShzVR030Fhyo2_1Ippan.T_ShzVR030Fhyo2_1Ippan(0)

        Dim outputDataTable As ShzVR030Fhyo2_3IppanData.T_ShzVR030Fhyo2_3IppanDataTable = Me.dataResultDs.ShzVR030Fhyo2_3Ippan.T_ShzVR030Fhyo2_3Ippan
        Dim outputDataRow As ShzVR030Fhyo2_3IppanData.T_ShzVR030Fhyo2_3IppanRow = outputDataTable.NewT_ShzVR030Fhyo2_3IppanRow

        ' Fhyo2_1 suffix letters D, E and F become A, B and C on the same amount number, and Kbn
        ' partners follow their amounts, so Fhyo2_1Kingaku24EKbn feeds Fhyo2_3Kingaku24BKbn.
        ' Amounts 2 to 7 carry only C, amount 11 only B and C, and amount 12 B, BKbn and C. Kbn
        ' columns appear only on amounts 1, 9, 10, 12, 24 and 25. KazeiUriageRate and its Kbn keep
        ' their names, and the Fhyo2_1 X columns are never read.
        Dim changeItemNames As New Dictionary(Of String, String) From {
                {"JimushoID", "JimushoID"},
                {"NaibuID", "NaibuID"},
                {"Fhyo2_3Kingaku1A", "Fhyo2_1Kingaku1D"},
                {"Fhyo2_3Kingaku1AKbn", "Fhyo2_1Kingaku1DKbn"},
                {"Fhyo2_3Kingaku1B", "Fhyo2_1Kingaku1E"},
                {"Fhyo2_3Kingaku1BKbn", "Fhyo2_1Kingaku1EKbn"},
                {"Fhyo2_3Kingaku1C", "Fhyo2_1Kingaku1F"},
                {"Fhyo2_3Kingaku2C", "Fhyo2_1Kingaku2F"},
                {"Fhyo2_3Kingaku3C", "Fhyo2_1Kingaku3F"},
                {"Fhyo2_3Kingaku4C", "Fhyo2_1Kingaku4F"},
                {"Fhyo2_3Kingaku5C", "Fhyo2_1Kingaku5F"},
                {"Fhyo2_3Kingaku6C", "Fhyo2_1Kingaku6F"},
                {"Fhyo2_3Kingaku7C", "Fhyo2_1Kingaku7F"},
                {"KazeiUriageRate", "KazeiUriageRate"},
                {"KazeiUriageRateKbn", "KazeiUriageRateKbn"},
                {"Fhyo2_3Kingaku9A", "Fhyo2_1Kingaku9D"},
                {"Fhyo2_3Kingaku9AKbn", "Fhyo2_1Kingaku9DKbn"},
                {"Fhyo2_3Kingaku9B", "Fhyo2_1Kingaku9E"},
                {"Fhyo2_3Kingaku9BKbn", "Fhyo2_1Kingaku9EKbn"},
                {"Fhyo2_3Kingaku9C", "Fhyo2_1Kingaku9F"},
                {"Fhyo2_3Kingaku10A", "Fhyo2_1Kingaku10D"},
                {"Fhyo2_3Kingaku10AKbn", "Fhyo2_1Kingaku10DKbn"},
                {"Fhyo2_3Kingaku10B", "Fhyo2_1Kingaku10E"},
                {"Fhyo2_3Kingaku10BKbn", "Fhyo2_1Kingaku10EKbn"},
                {"Fhyo2_3Kingaku10C", "Fhyo2_1Kingaku10F"},
                {"Fhyo2_3Kingaku11B", "Fhyo2_1Kingaku11E"},
                {"Fhyo2_3Kingaku11C", "Fhyo2_1Kingaku11F"},
                {"Fhyo2_3Kingaku12B", "Fhyo2_1Kingaku12E"},
                {"Fhyo2_3Kingaku12BKbn", "Fhyo2_1Kingaku12EKbn"},
                {"Fhyo2_3Kingaku12C", "Fhyo2_1Kingaku12F"},
                {"Fhyo2_3Kingaku13A", "Fhyo2_1Kingaku13D"},
                {"Fhyo2_3Kingaku13B", "Fhyo2_1Kingaku13E"},
                {"Fhyo2_3Kingaku13C", "Fhyo2_1Kingaku13F"},
                {"Fhyo2_3Kingaku14A", "Fhyo2_1Kingaku14D"},
                {"Fhyo2_3Kingaku14B", "Fhyo2_1Kingaku14E"},
                {"Fhyo2_3Kingaku14C", "Fhyo2_1Kingaku14F"},
                {"Fhyo2_3Kingaku15A", "Fhyo2_1Kingaku15D"},
                {"Fhyo2_3Kingaku15B", "Fhyo2_1Kingaku15E"},
                {"Fhyo2_3Kingaku15C", "Fhyo2_1Kingaku15F"},
                {"Fhyo2_3Kingaku16A", "Fhyo2_1Kingaku16D"},
                {"Fhyo2_3Kingaku16B", "Fhyo2_1Kingaku16E"},
                {"Fhyo2_3Kingaku16C", "Fhyo2_1Kingaku16F"},
                {"Fhyo2_3Kingaku17A", "Fhyo2_1Kingaku17D"},
                {"Fhyo2_3Kingaku17B", "Fhyo2_1Kingaku17E"},
                {"Fhyo2_3Kingaku17C", "Fhyo2_1Kingaku17F"},
                {"Fhyo2_3Kingaku18A", "Fhyo2_1Kingaku18D"},
                {"Fhyo2_3Kingaku18B", "Fhyo2_1Kingaku18E"},
                {"Fhyo2_3Kingaku18C", "Fhyo2_1Kingaku18F"},
                {"Fhyo2_3Kingaku19A", "Fhyo2_1Kingaku19D"},
                {"Fhyo2_3Kingaku19B", "Fhyo2_1Kingaku19E"},
                {"Fhyo2_3Kingaku19C", "Fhyo2_1Kingaku19F"},
                {"Fhyo2_3Kingaku20A", "Fhyo2_1Kingaku20D"},
                {"Fhyo2_3Kingaku20B", "Fhyo2_1Kingaku20E"},
                {"Fhyo2_3Kingaku20C", "Fhyo2_1Kingaku20F"},
                {"Fhyo2_3Kingaku21A", "Fhyo2_1Kingaku21D"},
                {"Fhyo2_3Kingaku21B", "Fhyo2_1Kingaku21E"},
                {"Fhyo2_3Kingaku21C", "Fhyo2_1Kingaku21F"},
                {"Fhyo2_3Kingaku22A", "Fhyo2_1Kingaku22D"},
                {"Fhyo2_3Kingaku22B", "Fhyo2_1Kingaku22E"},
                {"Fhyo2_3Kingaku22C", "Fhyo2_1Kingaku22F"},
                {"Fhyo2_3Kingaku23A", "Fhyo2_1Kingaku23D"},
                {"Fhyo2_3Kingaku23B", "Fhyo2_1Kingaku23E"},
                {"Fhyo2_3Kingaku23C", "Fhyo2_1Kingaku23F"},
                {"Fhyo2_3Kingaku24A", "Fhyo2_1Kingaku24D"},
                {"Fhyo2_3Kingaku24AKbn", "Fhyo2_1Kingaku24DKbn"},
                {"Fhyo2_3Kingaku24B", "Fhyo2_1Kingaku24E"},
                {"Fhyo2_3Kingaku24BKbn", "Fhyo2_1Kingaku24EKbn"},
                {"Fhyo2_3Kingaku24C", "Fhyo2_1Kingaku24F"},
                {"Fhyo2_3Kingaku25A", "Fhyo2_1Kingaku25D"},
                {"Fhyo2_3Kingaku25AKbn", "Fhyo2_1Kingaku25DKbn"},
                {"Fhyo2_3Kingaku25B", "Fhyo2_1Kingaku25E"},
                {"Fhyo2_3Kingaku25BKbn", "Fhyo2_1Kingaku25EKbn"},
                {"Fhyo2_3Kingaku25C", "Fhyo2_1Kingaku25F"},
                {"Fhyo2_3Kingaku26A", "Fhyo2_1Kingaku26D"},
                {"Fhyo2_3Kingaku26B", "Fhyo2_1Kingaku26E"},
                {"Fhyo2_3Kingaku26C", "Fhyo2_1Kingaku26F"}
            }

        '行データコピー
        Me.CopyRowData(outputDataRow, srcRowData, changeItemNames, userContext.User.UserID)

        '第1行の値をが空行を削除
        If 0 < outputDataTable.Rows.Count Then
            ' Discards the previous first Fhyo2_3 row so the freshly mapped one can take its
            ' place.
            outputDataTable.Rows.RemoveAt(0)
        End If

        ' The new Fhyo2_3 row becomes the one that SetVR030Fhyo2_1IppanDataFromVR030Fhyo2_3Ippan
        ' reads as row 0 when the table held at most one row.
        outputDataTable.AddT_ShzVR030Fhyo2_3IppanRow(outputDataRow)
        ' Commits the Fhyo2_3 table so neither the removal nor the addition remains as a pending
        ' change.
        outputDataTable.AcceptChanges()

    End Sub

    ''' <summary>
    ''' VR030Fhyo2_3_IppanデータセットからVR030Fhyo2_1_Ippanデータセットへの転記
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <remarks></remarks>
    Private Sub SetVR030Fhyo2_1IppanDataFromVR030Fhyo2_3Ippan(ByVal userContext As UserContextData)

        ' Inverse of the Fhyo2_1-to-Fhyo2_3 transfer. It reads the Fhyo2_3 table's first row,
        ' which must exist.
        Dim srcRowData As DataRow = Me.dataResultDs.ShzVR030Fhyo2_3Ippan.T_ShzVR030Fhyo2_3Ippan(0)

        Dim outputDataTable As ShzVR030Fhyo2_1IppanData.T_ShzVR030Fhyo2_1IppanDataTable = Me.dataResultDs.ShzVR030Fhyo2_1Ippan.T_ShzVR030Fhyo2_1Ippan
        Dim outputDataRow As ShzVR030Fhyo2_1IppanData.T_ShzVR030Fhyo2_1IppanRow = outputDataTable.NewT_ShzVR030Fhyo2_1IppanRow

        ' The pairs mirror the forward map with keys and values swapped, so A, B and C return to
        ' D, E and F. Each Fhyo2_1 X column (amount 1 and amounts 9 to 26) is listed with
        ' String.Empty because Fhyo2_3 has no counterpart. For example, Fhyo2_1Kingaku13X maps to
        ' String.Empty while 13D, 13E and 13F take 13A, 13B and 13C.
        Dim changeItemNames As New Dictionary(Of String, String) From {
                {"JimushoID", "JimushoID"},
                {"NaibuID", "NaibuID"},
                {"Fhyo2_1Kingaku1X", String.Empty},
                {"Fhyo2_1Kingaku1D", "Fhyo2_3Kingaku1A"},
                {"Fhyo2_1Kingaku1DKbn", "Fhyo2_3Kingaku1AKbn"},
                {"Fhyo2_1Kingaku1E", "Fhyo2_3Kingaku1B"},
                {"Fhyo2_1Kingaku1EKbn", "Fhyo2_3Kingaku1BKbn"},
                {"Fhyo2_1Kingaku1F", "Fhyo2_3Kingaku1C"},
                {"Fhyo2_1Kingaku2F", "Fhyo2_3Kingaku2C"},
                {"Fhyo2_1Kingaku3F", "Fhyo2_3Kingaku3C"},
                {"Fhyo2_1Kingaku4F", "Fhyo2_3Kingaku4C"},
                {"Fhyo2_1Kingaku5F", "Fhyo2_3Kingaku5C"},
                {"Fhyo2_1Kingaku6F", "Fhyo2_3Kingaku6C"},
                {"Fhyo2_1Kingaku7F", "Fhyo2_3Kingaku7C"},
                {"KazeiUriageRate", "KazeiUriageRate"},
                {"KazeiUriageRateKbn", "KazeiUriageRateKbn"},
                {"Fhyo2_1Kingaku9X", String.Empty},
                {"Fhyo2_1Kingaku9D", "Fhyo2_3Kingaku9A"},
                {"Fhyo2_1Kingaku9DKbn", "Fhyo2_3Kingaku9AKbn"},
                {"Fhyo2_1Kingaku9E", "Fhyo2_3Kingaku9B"},
                {"Fhyo2_1Kingaku9EKbn", "Fhyo2_3Kingaku9BKbn"},
                {"Fhyo2_1Kingaku9F", "Fhyo2_3Kingaku9C"},
                {"Fhyo2_1Kingaku10X", String.Empty},
                {"Fhyo2_1Kingaku10D", "Fhyo2_3Kingaku10A"},
                {"Fhyo2_1Kingaku10DKbn", "Fhyo2_3Kingaku10AKbn"},
                {"Fhyo2_1Kingaku10E", "Fhyo2_3Kingaku10B"},
                {"Fhyo2_1Kingaku10EKbn", "Fhyo2_3Kingaku10BKbn"},
                {"Fhyo2_1Kingaku10F", "Fhyo2_3Kingaku10C"},
                {"Fhyo2_1Kingaku11X", String.Empty},
                {"Fhyo2_1Kingaku11E", "Fhyo2_3Kingaku11B"},
                {"Fhyo2_1Kingaku11F", "Fhyo2_3Kingaku11C"},
                {"Fhyo2_1Kingaku12X", String.Empty},
                {"Fhyo2_1Kingaku12E", "Fhyo2_3Kingaku12B"},
                {"Fhyo2_1Kingaku12EKbn", "Fhyo2_3Kingaku12BKbn"},
                {"Fhyo2_1Kingaku12F", "Fhyo2_3Kingaku12C"},
                {"Fhyo2_1Kingaku13X", String.Empty},
                {"Fhyo2_1Kingaku13D", "Fhyo2_3Kingaku13A"},
                {"Fhyo2_1Kingaku13E", "Fhyo2_3Kingaku13B"},
                {"Fhyo2_1Kingaku13F", "Fhyo2_3Kingaku13C"},
                {"Fhyo2_1Kingaku14X", String.Empty},
                {"Fhyo2_1Kingaku14D", "Fhyo2_3Kingaku14A"},
                {"Fhyo2_1Kingaku14E", "Fhyo2_3Kingaku14B"},
                {"Fhyo2_1Kingaku14F", "Fhyo2_3Kingaku14C"},
                {"Fhyo2_1Kingaku15X", String.Empty},
                {"Fhyo2_1Kingaku15D", "Fhyo2_3Kingaku15A"},
                {"Fhyo2_1Kingaku15E", "Fhyo2_3Kingaku15B"},
                {"Fhyo2_1Kingaku15F", "Fhyo2_3Kingaku15C"},
                {"Fhyo2_1Kingaku16X", String.Empty},
                {"Fhyo2_1Kingaku16D", "Fhyo2_3Kingaku16A"},
                {"Fhyo2_1Kingaku16E", "Fhyo2_3Kingaku16B"},
                {"Fhyo2_1Kingaku16F", "Fhyo2_3Kingaku16C"},
                {"Fhyo2_1Kingaku17X", String.Empty},
                {"Fhyo2_1Kingaku17D", "Fhyo2_3Kingaku17A"},
                {"Fhyo2_1Kingaku17E", "Fhyo2_3Kingaku17B"},
                {"Fhyo2_1Kingaku17F", "Fhyo2_3Kingaku17C"},
                {"Fhyo2_1Kingaku18X", String.Empty},
                {"Fhyo2_1Kingaku18D", "Fhyo2_3Kingaku18A"},
                {"Fhyo2_1Kingaku18E", "Fhyo2_3Kingaku18B"},
                {"Fhyo2_1Kingaku18F", "Fhyo2_3Kingaku18C"},
                {"Fhyo2_1Kingaku19X", String.Empty},
                {"Fhyo2_1Kingaku19D", "Fhyo2_3Kingaku19A"},
                {"Fhyo2_1Kingaku19E", "Fhyo2_3Kingaku19B"},
                {"Fhyo2_1Kingaku19F", "Fhyo2_3Kingaku19C"},
                {"Fhyo2_1Kingaku20X", String.Empty},
                {"Fhyo2_1Kingaku20D", "Fhyo2_3Kingaku20A"},
                {"Fhyo2_1Kingaku20E", "Fhyo2_3Kingaku20B"},
                {"Fhyo2_1Kingaku20F", "Fhyo2_3Kingaku20C"},
                {"Fhyo2_1Kingaku21X", String.Empty},
                {"Fhyo2_1Kingaku21D", "Fhyo2_3Kingaku21A"},
                {"Fhyo2_1Kingaku21E", "Fhyo2_3Kingaku21B"},
                {"Fhyo2_1Kingaku21F", "Fhyo2_3Kingaku21C"},
                {"Fhyo2_1Kingaku22X", String.Empty},
                {"Fhyo2_1Kingaku22D", "Fhyo2_3Kingaku22A"},
                {"Fhyo2_1Kingaku22E", "Fhyo2_3Kingaku22B"},
                {"Fhyo2_1Kingaku22F", "Fhyo2_3Kingaku22C"},
                {"Fhyo2_1Kingaku23X", String.Empty},
                {"Fhyo2_1Kingaku23D", "Fhyo2_3Kingaku23A"},
                {"Fhyo2_1Kingaku23E", "Fhyo2_3Kingaku23B"},
                {"Fhyo2_1Kingaku23F", "Fhyo2_3Kingaku23C"},
                {"Fhyo2_1Kingaku24X", String.Empty},
                {"Fhyo2_1Kingaku24D", "Fhyo2_3Kingaku24A"},
                {"Fhyo2_1Kingaku24DKbn", "Fhyo2_3Kingaku24AKbn"},
                {"Fhyo2_1Kingaku24E", "Fhyo2_3Kingaku24B"},
                {"Fhyo2_1Kingaku24EKbn", "Fhyo2_3Kingaku24BKbn"},
                {"Fhyo2_1Kingaku24F", "Fhyo2_3Kingaku24C"},
                {"Fhyo2_1Kingaku25X", String.Empty},
                {"Fhyo2_1Kingaku25D", "Fhyo2_3Kingaku25A"},
                {"Fhyo2_1Kingaku25DKbn", "Fhyo2_3Kingaku25AKbn"},
                {"Fhyo2_1Kingaku25E", "Fhyo2_3Kingaku25B"},
                {"Fhyo2_1Kingaku25EKbn", "Fhyo2_3Kingaku25BKbn"},
                {"Fhyo2_1Kingaku25F", "Fhyo2_3Kingaku25C"},
                {"Fhyo2_1Kingaku26X", String.Empty},
                {"Fhyo2_1Kingaku26D", "Fhyo2_3Kingaku26A"},
                {"Fhyo2_1Kingaku26E", "Fhyo2_3Kingaku26B"},
                {"Fhyo2_1Kingaku26F", "Fhyo2_3Kingaku26C"}
            }

        '行データコピー
        Me.CopyRowData(outputDataRow, srcRowData, changeItemNames, userContext.User.UserID)


        '第1行の値をが空行を削除
        If 0 < outputDataTable.Rows.Count Then
            ' Replaces the first Fhyo2_1 row. A Fhyo2_1 table that started with one row still
            ' holds one row after a forward and a reverse transfer, now built from the Fhyo2_3
            ' values.
            outputDataTable.Rows.RemoveAt(0)
        End If

        ' Added last so the replacement does not sit at index 0 while the old first row is being
        ' removed.
        outputDataTable.AddT_ShzVR030Fhyo2_1IppanRow(outputDataRow)
        ' Because both directions commit, a round trip through the two VR030 transfers leaves
        ' neither table with pending Added or Deleted rows.
        outputDataTable.AcceptChanges()


    End Sub

#End Region

End Class
