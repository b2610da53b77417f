Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.DataAccess2005


Partial Public Class ShzOutputStyleConvertLogic
    Inherits BusinessLogicBase

#Region " インスタンス変数 "
#End Region

#Region " Private Method "

    ''' <summary>
    ''' 10パー課税事業TableにV272事業課税Tableの値をマッピングする。
    ''' </summary>
    ''' <param name="usercontext"></param>
    ''' <remarks>
    ''' V272Tableの行は1行のみ存在している事を前提とする
    ''' </remarks>
    Private Sub Set10PerKazeiJigyoDataFromV272JigyoKazei(ByVal usercontext As _
            UserContextData)
        ' Holds the column pairs handed to CopyRowData. Each key names a column of the new 10%
        ' row, and each value names the V272 column it is filled from. An empty value pairs the
        ' key with no source column, so what that target column ends up holding is left to
        ' CopyRowData.
        Dim mapRowDatas As Dictionary(Of String, String) = Nothing
        ' Only the first V272 row is read. The table must hold at least one row, and any further
        ' rows are ignored.
        Dim src As DataRow = Me.dataResultDs.ShzV272JigyoKazei.T_ShzV272JigyoKazei(0)
        ' dist is used three times below: to make the new row, to remove the old first row and to
        ' add the new one. Set8PerJigyoKazeiDataFrom10PerKazeiJigyo and
        ' SetV272JigyoKazeiDataFrom10PerKazeiJigyo read row 0 of this same table. After this
        ' method they see the row built here only if the table held at most one row on entry. With
        ' two old rows, the old second row becomes index 0 and the new row sits at index 1.
        Dim dist As Shz10PerKazeiJigyoData.T_Shz10PerKazeiJigyoDataTable = Me.dataResultDs.Shz10PerKazeiJigyo.T_Shz10PerKazeiJigyo
        ' The new row is made by the target table, so it has that table's columns. It stays
        ' detached until it is added below.
        Dim row As Shz10PerKazeiJigyoData.T_Shz10PerKazeiJigyoRow = dist.NewT_Shz10PerKazeiJigyoRow

        ' Each numbered group follows one pattern: 10% A and B copy the same-named V272 columns,
        ' 10% D takes V272 C, and 10% C, E and F pair with no source. Group 3 example: 3A from 3A,
        ' 3B from 3B, 3C none, 3D from 3C, 3E and 3F none. Groups 2, 4 to 7, 15, 18, 22, 24 and 33
        ' carry only A or A and B. Groups 10, 16 and 17 have no B key. Every group 34 key pairs
        ' with no source.
        mapRowDatas = New Dictionary(Of String, String) From
                {
                 {"JimushoID", "JimushoID"},
                 {"NaibuID", "NaibuID"},
                 {"JigyoKazei1A", "JigyoKazei1A"},
                 {"JigyoKazei1B", "JigyoKazei1B"},
                 {"JigyoKazei1C", String.Empty},
                 {"JigyoKazei1D", "JigyoKazei1C"},
                 {"JigyoKazei1E", String.Empty},
                 {"JigyoKazei1F", String.Empty},
                 {"JigyoKazei2A", "JigyoKazei2A"},
                 {"JigyoKazei3A", "JigyoKazei3A"},
                 {"JigyoKazei3B", "JigyoKazei3B"},
                 {"JigyoKazei3C", String.Empty},
                 {"JigyoKazei3D", "JigyoKazei3C"},
                 {"JigyoKazei3E", String.Empty},
                 {"JigyoKazei3F", String.Empty},
                 {"JigyoKazei4A", "JigyoKazei4A"},
                 {"JigyoKazei5A", "JigyoKazei5A"},
                 {"JigyoKazei6A", "JigyoKazei6A"},
                 {"JigyoKazei7A", "JigyoKazei7A"},
                 {"JigyoKazei8A", "JigyoKazei8A"},
                 {"JigyoKazei8B", "JigyoKazei8B"},
                 {"JigyoKazei8C", String.Empty},
                 {"JigyoKazei8D", "JigyoKazei8C"},
                 {"JigyoKazei8E", String.Empty},
                 {"JigyoKazei8F", String.Empty},
                 {"JigyoKazei9A", "JigyoKazei9A"},
                 {"JigyoKazei9B", "JigyoKazei9B"},
                 {"JigyoKazei9C", String.Empty},
                 {"JigyoKazei9D", "JigyoKazei9C"},
                 {"JigyoKazei9E", String.Empty},
                 {"JigyoKazei9F", String.Empty},
                 {"JigyoKazei10A", "JigyoKazei10A"},
                 {"JigyoKazei10C", String.Empty},
                 {"JigyoKazei10D", "JigyoKazei10C"},
                 {"JigyoKazei10E", String.Empty},
                 {"JigyoKazei10F", String.Empty},
                 {"JigyoKazei11A", "JigyoKazei11A"},
                 {"JigyoKazei11B", "JigyoKazei11B"},
                 {"JigyoKazei11C", String.Empty},
                 {"JigyoKazei11D", "JigyoKazei11C"},
                 {"JigyoKazei11E", String.Empty},
                 {"JigyoKazei11F", String.Empty},
                 {"JigyoKazei12A", "JigyoKazei12A"},
                 {"JigyoKazei12B", "JigyoKazei12B"},
                 {"JigyoKazei12C", String.Empty},
                 {"JigyoKazei12D", "JigyoKazei12C"},
                 {"JigyoKazei12E", String.Empty},
                 {"JigyoKazei12F", String.Empty},
                 {"JigyoKazei13A", "JigyoKazei13A"},
                 {"JigyoKazei13B", "JigyoKazei13B"},
                 {"JigyoKazei13C", String.Empty},
                 {"JigyoKazei13D", "JigyoKazei13C"},
                 {"JigyoKazei13E", String.Empty},
                 {"JigyoKazei13F", String.Empty},
                 {"JigyoKazei14A", "JigyoKazei14A"},
                 {"JigyoKazei14B", "JigyoKazei14B"},
                 {"JigyoKazei14C", String.Empty},
                 {"JigyoKazei14D", "JigyoKazei14C"},
                 {"JigyoKazei14E", String.Empty},
                 {"JigyoKazei14F", String.Empty},
                 {"JigyoKazei15A", "JigyoKazei15A"},
                 {"JigyoKazei15B", "JigyoKazei15B"},
                 {"JigyoKazei16A", "JigyoKazei16A"},
                 {"JigyoKazei16C", String.Empty},
                 {"JigyoKazei16D", "JigyoKazei16C"},
                 {"JigyoKazei16E", String.Empty},
                 {"JigyoKazei16F", String.Empty},
                 {"JigyoKazei17A", "JigyoKazei17A"},
                 {"JigyoKazei17C", String.Empty},
                 {"JigyoKazei17D", "JigyoKazei17C"},
                 {"JigyoKazei17E", String.Empty},
                 {"JigyoKazei17F", String.Empty},
                 {"JigyoKazei18A", "JigyoKazei18A"},
                 {"JigyoKazei18B", "JigyoKazei18B"},
                 {"JigyoKazei19A", "JigyoKazei19A"},
                 {"JigyoKazei19B", "JigyoKazei19B"},
                 {"JigyoKazei19C", String.Empty},
                 {"JigyoKazei19D", "JigyoKazei19C"},
                 {"JigyoKazei19E", String.Empty},
                 {"JigyoKazei19F", String.Empty},
                 {"JigyoKazei20A", "JigyoKazei20A"},
                 {"JigyoKazei20B", "JigyoKazei20B"},
                 {"JigyoKazei20C", String.Empty},
                 {"JigyoKazei20D", "JigyoKazei20C"},
                 {"JigyoKazei20E", String.Empty},
                 {"JigyoKazei20F", String.Empty},
                 {"JigyoKazei21A", "JigyoKazei21A"},
                 {"JigyoKazei21B", "JigyoKazei21B"},
                 {"JigyoKazei21C", String.Empty},
                 {"JigyoKazei21D", "JigyoKazei21C"},
                 {"JigyoKazei21E", String.Empty},
                 {"JigyoKazei21F", String.Empty},
                 {"JigyoKazei22A", "JigyoKazei22A"},
                 {"JigyoKazei22B", "JigyoKazei22B"},
                 {"JigyoKazei23A", "JigyoKazei23A"},
                 {"JigyoKazei23B", "JigyoKazei23B"},
                 {"JigyoKazei23C", String.Empty},
                 {"JigyoKazei23D", "JigyoKazei23C"},
                 {"JigyoKazei23E", String.Empty},
                 {"JigyoKazei23F", String.Empty},
                 {"JigyoKazei24A", "JigyoKazei24A"},
                 {"JigyoKazei24B", "JigyoKazei24B"},
                 {"JigyoKazeiName25", "JigyoKazeiName25"},
                 {"JigyoKazei25A", "JigyoKazei25A"},
                 {"JigyoKazei25B", "JigyoKazei25B"},
                 {"JigyoKazei25C", String.Empty},
                 {"JigyoKazei25D", "JigyoKazei25C"},
                 {"JigyoKazei25E", String.Empty},
                 {"JigyoKazei25F", String.Empty},
                 {"JigyoKazeiName26", "JigyoKazeiName26"},
                 {"JigyoKazei26A", "JigyoKazei26A"},
                 {"JigyoKazei26B", "JigyoKazei26B"},
                 {"JigyoKazei26C", String.Empty},
                 {"JigyoKazei26D", "JigyoKazei26C"},
                 {"JigyoKazei26E", String.Empty},
                 {"JigyoKazei26F", String.Empty},
                 {"JigyoKazeiName27", "JigyoKazeiName27"},
                 {"JigyoKazei27A", "JigyoKazei27A"},
                 {"JigyoKazei27B", "JigyoKazei27B"},
                 {"JigyoKazei27C", String.Empty},
                 {"JigyoKazei27D", "JigyoKazei27C"},
                 {"JigyoKazei27E", String.Empty},
                 {"JigyoKazei27F", String.Empty},
                 {"JigyoKazeiName28", "JigyoKazeiName28"},
                 {"JigyoKazei28A", "JigyoKazei28A"},
                 {"JigyoKazei28B", "JigyoKazei28B"},
                 {"JigyoKazei28C", String.Empty},
                 {"JigyoKazei28D", "JigyoKazei28C"},
                 {"JigyoKazei28E", String.Empty},
                 {"JigyoKazei28F", String.Empty},
                 {"JigyoKazeiName29", "JigyoKazeiName29"},
                 {"JigyoKazei29A", "JigyoKazei29A"},
                 {"JigyoKazei29B", "JigyoKazei29B"},
                 {"JigyoKazei29C", String.Empty},
                 {"JigyoKazei29D", "JigyoKazei29C"},
                 {"JigyoKazei29E", String.Empty},
                 {"JigyoKazei29F", String.Empty},
                 {"JigyoKazeiName30", "JigyoKazeiName30"},
                 {"JigyoKazei30A", "JigyoKazei30A"},
                 {"JigyoKazei30B", "JigyoKazei30B"},
                 {"JigyoKazei30C", String.Empty},
                 {"JigyoKazei30D", "JigyoKazei30C"},
                 {"JigyoKazei30E", String.Empty},
                 {"JigyoKazei30F", String.Empty},
                 {"JigyoKazei31A", "JigyoKazei31A"},
                 {"JigyoKazei31B", "JigyoKazei31B"},
                 {"JigyoKazei31C", String.Empty},
                 {"JigyoKazei31D", "JigyoKazei31C"},
                 {"JigyoKazei31E", String.Empty},
                 {"JigyoKazei31F", String.Empty},
                 {"JigyoKazei32A", "JigyoKazei32A"},
                 {"JigyoKazei32B", "JigyoKazei32B"},
                 {"JigyoKazei32C", String.Empty},
                 {"JigyoKazei32D", "JigyoKazei32C"},
                 {"JigyoKazei32E", String.Empty},
                 {"JigyoKazei32F", String.Empty},
                 {"JigyoKazei33A", "JigyoKazei33A"},
                 {"JigyoKazei34A", String.Empty},
                 {"JigyoKazei34C", String.Empty},
                 {"JigyoKazei34D", String.Empty},
                 {"JigyoKazei34E", String.Empty},
                 {"JigyoKazei34F", String.Empty}
        }

        'Mapping関数設定
        Me.CopyRowData(row, src, mapRowDatas, usercontext.User.UserID)

        '10%課税事業の行は１行のみ持つため既存行削除、追加
        If 0 < dist.Rows.Count Then
            ' Rows.RemoveAt drops the row from the collection outright rather than marking it
            ' Deleted. Only index 0 is removed, so the one-row rule must already hold, or an extra
            ' row would remain beside the new one.
            dist.Rows.RemoveAt(0)
        End If
        ' The new row is attached only after CopyRowData has filled it and the old row is gone. If
        ' CopyRowData throws, the method leaves before RemoveAt, so the table keeps its previous
        ' row untouched. When exactly one old row existed, the new row takes index 0, the index
        ' the other conversion methods read.
        dist.AddT_Shz10PerKazeiJigyoRow(row)
        ' AcceptChanges marks the added row Unchanged and settles the removal, so the table
        ' carries no pending insert or delete afterward. An adapter update run on this table alone
        ' would not write this row.
        dist.AcceptChanges()

    End Sub

    ''' <summary>
    ''' V272事業課税データに10パー課税事業データの値をマッピングする
    ''' </summary>
    ''' <param name="usercontext"></param>
    ''' <remarks>
    ''' 10パー課税事業Tableの行は1行のみ存在している事を前提とする
    ''' </remarks>
    Private Sub SetV272JigyoKazeiDataFrom10PerKazeiJigyo(ByVal usercontext As _
            UserContextData)
        ' Keys name columns of the new V272 row and values name 10% columns, as in the other
        ' direction. Here every value is a real column name, because the loop below never adds an
        ' empty source.
        Dim mapRowDatas As Dictionary(Of String, String) = Nothing
        ' The 10% table must hold at least one row. Only its first row is read.
        Dim src As DataRow = Me.dataResultDs.Shz10PerKazeiJigyo.T_Shz10PerKazeiJigyo(0)
        ' The V272 table is the target here, and Set10PerKazeiJigyoDataFromV272JigyoKazei reads
        ' row 0 of this same table. Running the two methods in turn passes the business row back
        ' and forth through dataResultDs.
        Dim dist As ShzV272JigyoKazeiData.T_ShzV272JigyoKazeiDataTable = Me.dataResultDs.ShzV272JigyoKazei.T_ShzV272JigyoKazei
        ' The new row takes its columns from the V272 table, and the loop below walks those same
        ' columns. Every map key is therefore a column this row has.
        Dim row As ShzV272JigyoKazeiData.T_ShzV272JigyoKazeiRow = dist.NewT_ShzV272JigyoKazeiRow

        ' This map is built from the V272 columns themselves, so every V272 column except the two
        ' excluded below is paired with the 10% column of the same name, save that each V272
        ' JigyoKazei C column takes the 10% D column. A column added to V272 joins the map with no
        ' change here. Like the map in Set10PerKazeiJigyoDataFromV272JigyoKazei, V272 3C pairs
        ' with 10% 3D.
        mapRowDatas = New Dictionary(Of String, String)

        '同じ名称のカラムを設定
        For Each column As DataColumn In dist.Columns
            ' RowVersion and LastUpdateTime stay out of the map, so they are not paired with 10%
            ' columns of the same name.
            If Not {"RowVersion", "LastUpdateTime"}.Contains(column.ColumnName) Then
                ' The test covers the whole name. A column is redirected only when it begins with
                ' JigyoKazei and its last character is C. JimushoID, NaibuID and names such as
                ' JigyoKazeiName25 do not match, so they fall to the same-name branch.
                If column.ColumnName.StartsWith("JigyoKazei") AndAlso column.ColumnName.EndsWith("C") Then
                    ' Only the last character is swapped, so the group number survives whatever
                    ' its digit count. JigyoKazei3C has 12 characters, so Substring(0, 11) gives
                    ' JigyoKazei3 and the key pairs with JigyoKazei3D. JigyoKazei10C has 13
                    ' characters and yields JigyoKazei10D. Add would throw ArgumentException on a
                    ' repeated key, but DataTable column names are unique, so that cannot happen
                    ' here.
                    mapRowDatas.Add(column.ColumnName, column.ColumnName.Substring(0, column.ColumnName.Length - 1) & "D")
                Else
                    ' Every other column, including JimushoID, NaibuID, the A and B columns and
                    ' the Name columns, is read from the 10% column of the same name. A V272
                    ' column with no 10% counterpart still gets an entry, and how CopyRowData
                    ' handles a source name the 10% row lacks then decides what that column holds.
                    mapRowDatas.Add(column.ColumnName, column.ColumnName)
                End If
            End If
        Next

        'Mapping関数設定
        Me.CopyRowData(row, src, mapRowDatas, usercontext.User.UserID)

        '1行を前提とするため既存行削除、追加
        If 0 < dist.Rows.Count Then
            ' The same removal rule applies as in the other methods: only the first row is dropped
            ' before the new one is added.
            dist.Rows.RemoveAt(0)
        End If
        ' CopyRowData ran before RemoveAt. A failure while copying therefore leaves the old V272
        ' row in place, and only a fully filled row replaces it.
        dist.AddT_ShzV272JigyoKazeiRow(row)
        ' The V272 table is left with one Unchanged row and no pending changes.
        dist.AcceptChanges()

    End Sub

    ''' <summary>
    ''' 10パー課税事業Tableに8パー事業課税Tableの値をマッピングする。
    ''' </summary>
    ''' <param name="usercontext"></param>
    ''' <remarks>
    ''' 8パー事業課税Tableの行は1行のみ存在している事を前提とする
    ''' </remarks>
    Private Sub Set10PerKazeiJigyoDataFrom8PerJigyoKazei(ByVal usercontext As _
             UserContextData)
        ' The key and value roles match the other maps: keys are 10% columns, values are 8%
        ' columns, and an empty value pairs a 10% column with no 8% source.
        Dim mapRowDatas As Dictionary(Of String, String) = Nothing
        ' Only the first 8% row is read. The table must hold at least one row.
        Dim src As DataRow = Me.dataResultDs.Shz8perJigyoKazei.T_Shz8perJigyoKazei(0)
        ' This is the same 10% table that Set10PerKazeiJigyoDataFromV272JigyoKazei fills.
        ' Whichever of the two methods runs later decides the single 10% row.
        Dim dist As Shz10PerKazeiJigyoData.T_Shz10PerKazeiJigyoDataTable = Me.dataResultDs.Shz10PerKazeiJigyo.T_Shz10PerKazeiJigyo
        ' Nothing reaches the 10% table until the Add call below. An exception inside CopyRowData
        ' leaves the table exactly as it was.
        Dim row As Shz10PerKazeiJigyoData.T_Shz10PerKazeiJigyoRow = dist.NewT_Shz10PerKazeiJigyoRow

        ' In each group, 10% A, B and C come from the same-named 8% columns, 10% D comes from 8%
        ' E, and 10% E and F pair with no source. No entry reads 8% D or 8%
        ' JigyoKazeiZeiTekiyoKbn. Group 1 example: 1C from 1C, 1D from 1E.
        ' Set8PerJigyoKazeiDataFrom10PerKazeiJigyo writes 10% 1D into 8% 1E, so a value in 10% D
        ' returns to 10% D after a trip through the 8% table.
        mapRowDatas = New Dictionary(Of String, String) From
                {
                 {"JimushoID", "JimushoID"},
                 {"NaibuID", "NaibuID"},
                 {"JigyoKazei1A", "JigyoKazei1A"},
                 {"JigyoKazei1B", "JigyoKazei1B"},
                 {"JigyoKazei1C", "JigyoKazei1C"},
                 {"JigyoKazei1D", "JigyoKazei1E"},
                 {"JigyoKazei1E", String.Empty},
                 {"JigyoKazei1F", String.Empty},
                 {"JigyoKazei2A", "JigyoKazei2A"},
                 {"JigyoKazei3A", "JigyoKazei3A"},
                 {"JigyoKazei3B", "JigyoKazei3B"},
                 {"JigyoKazei3C", "JigyoKazei3C"},
                 {"JigyoKazei3D", "JigyoKazei3E"},
                 {"JigyoKazei3E", String.Empty},
                 {"JigyoKazei3F", String.Empty},
                 {"JigyoKazei4A", "JigyoKazei4A"},
                 {"JigyoKazei5A", "JigyoKazei5A"},
                 {"JigyoKazei6A", "JigyoKazei6A"},
                 {"JigyoKazei7A", "JigyoKazei7A"},
                 {"JigyoKazei8A", "JigyoKazei8A"},
                 {"JigyoKazei8B", "JigyoKazei8B"},
                 {"JigyoKazei8C", "JigyoKazei8C"},
                 {"JigyoKazei8D", "JigyoKazei8E"},
                 {"JigyoKazei8E", String.Empty},
                 {"JigyoKazei8F", String.Empty},
                 {"JigyoKazei9A", "JigyoKazei9A"},
                 {"JigyoKazei9B", "JigyoKazei9B"},
                 {"JigyoKazei9C", "JigyoKazei9C"},
                 {"JigyoKazei9D", "JigyoKazei9E"},
                 {"JigyoKazei9E", String.Empty},
                 {"JigyoKazei9F", String.Empty},
                 {"JigyoKazei10A", "JigyoKazei10A"},
                 {"JigyoKazei10C", "JigyoKazei10C"},
                 {"JigyoKazei10D", "JigyoKazei10E"},
                 {"JigyoKazei10E", String.Empty},
                 {"JigyoKazei10F", String.Empty},
                 {"JigyoKazei11A", "JigyoKazei11A"},
                 {"JigyoKazei11B", "JigyoKazei11B"},
                 {"JigyoKazei11C", "JigyoKazei11C"},
                 {"JigyoKazei11D", "JigyoKazei11E"},
                 {"JigyoKazei11E", String.Empty},
                 {"JigyoKazei11F", String.Empty},
                 {"JigyoKazei12A", "JigyoKazei12A"},
                 {"JigyoKazei12B", "JigyoKazei12B"},
                 {"JigyoKazei12C", "JigyoKazei12C"},
                 {"JigyoKazei12D", "JigyoKazei12E"},
                 {"JigyoKazei12E", String.Empty},
                 {"JigyoKazei12F", String.Empty},
                 {"JigyoKazei13A", "JigyoKazei13A"},
                 {"JigyoKazei13B", "JigyoKazei13B"},
                 {"JigyoKazei13C", "JigyoKazei13C"},
                 {"JigyoKazei13D", "JigyoKazei13E"},
                 {"JigyoKazei13E", String.Empty},
                 {"JigyoKazei13F", String.Empty},
                 {"JigyoKazei14A", "JigyoKazei14A"},
                 {"JigyoKazei14B", "JigyoKazei14B"},
                 {"JigyoKazei14C", "JigyoKazei14C"},
                 {"JigyoKazei14D", "JigyoKazei14E"},
                 {"JigyoKazei14E", String.Empty},
                 {"JigyoKazei14F", String.Empty},
                 {"JigyoKazei15A", "JigyoKazei15A"},
                 {"JigyoKazei15B", "JigyoKazei15B"},
                 {"JigyoKazei16A", "JigyoKazei16A"},
                 {"JigyoKazei16C", "JigyoKazei16C"},
                 {"JigyoKazei16D", "JigyoKazei16E"},
                 {"JigyoKazei16E", String.Empty},
                 {"JigyoKazei16F", String.Empty},
                 {"JigyoKazei17A", "JigyoKazei17A"},
                 {"JigyoKazei17C", "JigyoKazei17C"},
                 {"JigyoKazei17D", "JigyoKazei17E"},
                 {"JigyoKazei17E", String.Empty},
                 {"JigyoKazei17F", String.Empty},
                 {"JigyoKazei18A", "JigyoKazei18A"},
                 {"JigyoKazei18B", "JigyoKazei18B"},
                 {"JigyoKazei19A", "JigyoKazei19A"},
                 {"JigyoKazei19B", "JigyoKazei19B"},
                 {"JigyoKazei19C", "JigyoKazei19C"},
                 {"JigyoKazei19D", "JigyoKazei19E"},
                 {"JigyoKazei19E", String.Empty},
                 {"JigyoKazei19F", String.Empty},
                 {"JigyoKazei20A", "JigyoKazei20A"},
                 {"JigyoKazei20B", "JigyoKazei20B"},
                 {"JigyoKazei20C", "JigyoKazei20C"},
                 {"JigyoKazei20D", "JigyoKazei20E"},
                 {"JigyoKazei20E", String.Empty},
                 {"JigyoKazei20F", String.Empty},
                 {"JigyoKazei21A", "JigyoKazei21A"},
                 {"JigyoKazei21B", "JigyoKazei21B"},
                 {"JigyoKazei21C", "JigyoKazei21C"},
                 {"JigyoKazei21D", "JigyoKazei21E"},
                 {"JigyoKazei21E", String.Empty},
                 {"JigyoKazei21F", String.Empty},
                 {"JigyoKazei22A", "JigyoKazei22A"},
                 {"JigyoKazei22B", "JigyoKazei22B"},
                 {"JigyoKazei23A", "JigyoKazei23A"},
                 {"JigyoKazei23B", "JigyoKazei23B"},
                 {"JigyoKazei23C", "JigyoKazei23C"},
                 {"JigyoKazei23D", "JigyoKazei23E"},
                 {"JigyoKazei23E", String.Empty},
                 {"JigyoKazei23F", String.Empty},
                 {"JigyoKazei24A", "JigyoKazei24A"},
                 {"JigyoKazei24B", "JigyoKazei24B"},
                 {"JigyoKazeiName25", "JigyoKazeiName25"},
                 {"JigyoKazei25A", "JigyoKazei25A"},
                 {"JigyoKazei25B", "JigyoKazei25B"},
                 {"JigyoKazei25C", "JigyoKazei25C"},
                 {"JigyoKazei25D", "JigyoKazei25E"},
                 {"JigyoKazei25E", String.Empty},
                 {"JigyoKazei25F", String.Empty},
                 {"JigyoKazeiName26", "JigyoKazeiName26"},
                 {"JigyoKazei26A", "JigyoKazei26A"},
                 {"JigyoKazei26B", "JigyoKazei26B"},
                 {"JigyoKazei26C", "JigyoKazei26C"},
                 {"JigyoKazei26D", "JigyoKazei26E"},
                 {"JigyoKazei26E", String.Empty},
                 {"JigyoKazei26F", String.Empty},
                 {"JigyoKazeiName27", "JigyoKazeiName27"},
                 {"JigyoKazei27A", "JigyoKazei27A"},
                 {"JigyoKazei27B", "JigyoKazei27B"},
                 {"JigyoKazei27C", "JigyoKazei27C"},
                 {"JigyoKazei27D", "JigyoKazei27E"},
                 {"JigyoKazei27E", String.Empty},
                 {"JigyoKazei27F", String.Empty},
                 {"JigyoKazeiName28", "JigyoKazeiName28"},
                 {"JigyoKazei28A", "JigyoKazei28A"},
                 {"JigyoKazei28B", "JigyoKazei28B"},
                 {"JigyoKazei28C", "JigyoKazei28C"},
                 {"JigyoKazei28D", "JigyoKazei28E"},
                 {"JigyoKazei28E", String.Empty},
                 {"JigyoKazei28F", String.Empty},
                 {"JigyoKazeiName29", "JigyoKazeiName29"},
                 {"JigyoKazei29A", "JigyoKazei29A"},
                 {"JigyoKazei29B", "JigyoKazei29B"},
                 {"JigyoKazei29C", "JigyoKazei29C"},
                 {"JigyoKazei29D", "JigyoKazei29E"},
                 {"JigyoKazei29E", String.Empty},
                 {"JigyoKazei29F", String.Empty},
                 {"JigyoKazeiName30", "JigyoKazeiName30"},
                 {"JigyoKazei30A", "JigyoKazei30A"},
                 {"JigyoKazei30B", "JigyoKazei30B"},
                 {"JigyoKazei30C", "JigyoKazei30C"},
                 {"JigyoKazei30D", "JigyoKazei30E"},
                 {"JigyoKazei30E", String.Empty},
                 {"JigyoKazei30F", String.Empty},
                 {"JigyoKazei31A", "JigyoKazei31A"},
                 {"JigyoKazei31B", "JigyoKazei31B"},
                 {"JigyoKazei31C", "JigyoKazei31C"},
                 {"JigyoKazei31D", "JigyoKazei31E"},
                 {"JigyoKazei31E", String.Empty},
                 {"JigyoKazei31F", String.Empty},
                 {"JigyoKazei32A", "JigyoKazei32A"},
                 {"JigyoKazei32B", "JigyoKazei32B"},
                 {"JigyoKazei32C", "JigyoKazei32C"},
                 {"JigyoKazei32D", "JigyoKazei32E"},
                 {"JigyoKazei32E", String.Empty},
                 {"JigyoKazei32F", String.Empty},
                 {"JigyoKazei33A", "JigyoKazei33A"},
                 {"JigyoKazei34A", String.Empty},
                 {"JigyoKazei34C", String.Empty},
                 {"JigyoKazei34D", String.Empty},
                 {"JigyoKazei34E", String.Empty},
                 {"JigyoKazei34F", String.Empty}
        }

        'Mapping関数設定
        Me.CopyRowData(row, src, mapRowDatas, usercontext.User.UserID)

        '1行のみなので既存削除後追加
        If 0 < dist.Rows.Count Then
            ' Only the first 10% row is removed, so the one-row rule must hold on entry.
            dist.Rows.RemoveAt(0)
        End If
        ' As in the other two methods, the copy finishes before the old row is removed. Only a
        ' fully filled row takes the old row's place at index 0.
        dist.AddT_Shz10PerKazeiJigyoRow(row)
        ' One Unchanged row is left, so no insert or delete is pending for this table.
        dist.AcceptChanges()

    End Sub

#End Region

End Class
