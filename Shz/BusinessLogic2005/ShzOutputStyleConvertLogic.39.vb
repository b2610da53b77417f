Option Explicit On

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzOutputStyleConvertLogic
    Inherits BusinessLogicBase

#Region "スキーマ変換共通処理"

    ''' <summary>
    ''' Set8PerJigyoKazeiDataFrom10PerKazeiJigyo
    ''' 10%課税事業所用のデータから8%事業所用のデータをセットする
    ''' </summary>
    ''' <param name="usercontext"></param>
    ''' <remarks></remarks>
    Private Sub Set8PerJigyoKazeiDataFrom10PerKazeiJigyo(ByVal usercontext As UserContextData)

        ' Builds one 8% business row from the first 10% business row and makes it the only row
        ' of the 8% table. In the column map, keys name columns of the new row and values name
        ' columns of the source row.
        Dim selectRow As DataRow
        ' The row is declared with the typed row class, so JigyoKazeiZeiTekiyoKbn can be set as a
        ' property after the generic copy.
        Dim insertRow As Shz8perJigyoKazeiData.T_Shz8perJigyoKazeiRow

        ' The map is filled entry by entry below. Dictionary.Add throws ArgumentException if a key
        ' is added twice, so each 8% column may appear only once in the list.
        Dim columnMap As Dictionary(Of String, String)

        ' Only the first source row is read. An empty source table makes Rows(0) throw
        ' IndexOutOfRangeException before the target table is touched.
        selectRow = dataResultDs.Shz10PerKazeiJigyo.T_Shz10PerKazeiJigyo.Rows(0)

        ' The 8% table is the one Set10PerKazeiJigyoDataFrom8PerJigyoKazei reads from row 0. The
        ' two methods together move the business row between the 10% and 8% layouts.
        Dim insertTable As Shz8perJigyoKazeiData.T_Shz8perJigyoKazeiDataTable
        insertTable = dataResultDs.Shz8perJigyoKazei.T_Shz8perJigyoKazei

        'NEWROWでインサート行作成
        insertRow = insertTable.NewT_Shz8perJigyoKazeiRow()

        'カラムマップの作成
        columnMap = New Dictionary(Of String, String)()

        ' JimushoID and NaibuID are copied by name, so the 8% row carries the same values in these
        ' columns as the 10% row it came from.
        columnMap.Add("JimushoID", "JimushoID")
        columnMap.Add("NaibuID", "NaibuID")
        ' This column has no source column; its value is fixed to "1" after the copy.
        columnMap.Add("JigyoKazeiZeiTekiyoKbn", "")
        ' In each numbered group, 8% A, B and C copy the same-named 10% columns, 8% D pairs with
        ' no source, and 8% E takes 10% D. No entry reads a 10% E or F column.
        columnMap.Add("JigyoKazei1A", "JigyoKazei1A")
        columnMap.Add("JigyoKazei1B", "JigyoKazei1B")
        columnMap.Add("JigyoKazei1C", "JigyoKazei1C")
        ' Group 1 example: 8% 1D gets no source, and 10% 1D goes to 8% 1E on the next line. The
        ' reverse method reads 8% 1E back into 10% 1D, so the value comes home to the same column.
        columnMap.Add("JigyoKazei1D", "")
        columnMap.Add("JigyoKazei1E", "JigyoKazei1D")
        ' Groups 2 and 4 to 7 hold a single A column each, copied by name.
        columnMap.Add("JigyoKazei2A", "JigyoKazei2A")
        columnMap.Add("JigyoKazei3A", "JigyoKazei3A")
        columnMap.Add("JigyoKazei3B", "JigyoKazei3B")
        columnMap.Add("JigyoKazei3C", "JigyoKazei3C")
        columnMap.Add("JigyoKazei3D", "")
        columnMap.Add("JigyoKazei3E", "JigyoKazei3D")
        columnMap.Add("JigyoKazei4A", "JigyoKazei4A")
        columnMap.Add("JigyoKazei5A", "JigyoKazei5A")
        columnMap.Add("JigyoKazei6A", "JigyoKazei6A")
        columnMap.Add("JigyoKazei7A", "JigyoKazei7A")
        columnMap.Add("JigyoKazei8A", "JigyoKazei8A")
        columnMap.Add("JigyoKazei8B", "JigyoKazei8B")
        columnMap.Add("JigyoKazei8C", "JigyoKazei8C")
        columnMap.Add("JigyoKazei8D", "")
        columnMap.Add("JigyoKazei8E", "JigyoKazei8D")
        columnMap.Add("JigyoKazei9A", "JigyoKazei9A")
        columnMap.Add("JigyoKazei9B", "JigyoKazei9B")
        columnMap.Add("JigyoKazei9C", "JigyoKazei9C")
        columnMap.Add("JigyoKazei9D", "")
        columnMap.Add("JigyoKazei9E", "JigyoKazei9D")
        columnMap.Add("JigyoKazei10A", "JigyoKazei10A")
        ' Groups 10, 16 and 17 have no B column in this map, so their C, D and E entries follow
        ' directly after A.
        columnMap.Add("JigyoKazei10C", "JigyoKazei10C")
        columnMap.Add("JigyoKazei10D", "")
        columnMap.Add("JigyoKazei10E", "JigyoKazei10D")
        columnMap.Add("JigyoKazei11A", "JigyoKazei11A")
        columnMap.Add("JigyoKazei11B", "JigyoKazei11B")
        columnMap.Add("JigyoKazei11C", "JigyoKazei11C")
        columnMap.Add("JigyoKazei11D", "")
        columnMap.Add("JigyoKazei11E", "JigyoKazei11D")
        columnMap.Add("JigyoKazei12A", "JigyoKazei12A")
        columnMap.Add("JigyoKazei12B", "JigyoKazei12B")
        columnMap.Add("JigyoKazei12C", "JigyoKazei12C")
        columnMap.Add("JigyoKazei12D", "")
        columnMap.Add("JigyoKazei12E", "JigyoKazei12D")
        columnMap.Add("JigyoKazei13A", "JigyoKazei13A")
        columnMap.Add("JigyoKazei13B", "JigyoKazei13B")
        columnMap.Add("JigyoKazei13C", "JigyoKazei13C")
        columnMap.Add("JigyoKazei13D", "")
        columnMap.Add("JigyoKazei13E", "JigyoKazei13D")
        columnMap.Add("JigyoKazei14A", "JigyoKazei14A")
        columnMap.Add("JigyoKazei14B", "JigyoKazei14B")
        columnMap.Add("JigyoKazei14C", "JigyoKazei14C")
        columnMap.Add("JigyoKazei14D", "")
        columnMap.Add("JigyoKazei14E", "JigyoKazei14D")
        ' Groups 15, 18, 22 and 24 carry only A and B, copied by name.
        columnMap.Add("JigyoKazei15A", "JigyoKazei15A")
        columnMap.Add("JigyoKazei15B", "JigyoKazei15B")
        columnMap.Add("JigyoKazei16A", "JigyoKazei16A")
        columnMap.Add("JigyoKazei16C", "JigyoKazei16C")
        columnMap.Add("JigyoKazei16D", "")
        columnMap.Add("JigyoKazei16E", "JigyoKazei16D")
        columnMap.Add("JigyoKazei17A", "JigyoKazei17A")
        columnMap.Add("JigyoKazei17C", "JigyoKazei17C")
        columnMap.Add("JigyoKazei17D", "")
        columnMap.Add("JigyoKazei17E", "JigyoKazei17D")
        columnMap.Add("JigyoKazei18A", "JigyoKazei18A")
        columnMap.Add("JigyoKazei18B", "JigyoKazei18B")
        columnMap.Add("JigyoKazei19A", "JigyoKazei19A")
        columnMap.Add("JigyoKazei19B", "JigyoKazei19B")
        columnMap.Add("JigyoKazei19C", "JigyoKazei19C")
        columnMap.Add("JigyoKazei19D", "")
        columnMap.Add("JigyoKazei19E", "JigyoKazei19D")
        columnMap.Add("JigyoKazei20A", "JigyoKazei20A")
        columnMap.Add("JigyoKazei20B", "JigyoKazei20B")
        columnMap.Add("JigyoKazei20C", "JigyoKazei20C")
        columnMap.Add("JigyoKazei20D", "")
        columnMap.Add("JigyoKazei20E", "JigyoKazei20D")
        columnMap.Add("JigyoKazei21A", "JigyoKazei21A")
        columnMap.Add("JigyoKazei21B", "JigyoKazei21B")
        columnMap.Add("JigyoKazei21C", "JigyoKazei21C")
        columnMap.Add("JigyoKazei21D", "")
        columnMap.Add("JigyoKazei21E", "JigyoKazei21D")
        columnMap.Add("JigyoKazei22A", "JigyoKazei22A")
        columnMap.Add("JigyoKazei22B", "JigyoKazei22B")
        columnMap.Add("JigyoKazei23A", "JigyoKazei23A")
        columnMap.Add("JigyoKazei23B", "JigyoKazei23B")
        columnMap.Add("JigyoKazei23C", "JigyoKazei23C")
        columnMap.Add("JigyoKazei23D", "")
        columnMap.Add("JigyoKazei23E", "JigyoKazei23D")
        columnMap.Add("JigyoKazei24A", "JigyoKazei24A")
        columnMap.Add("JigyoKazei24B", "JigyoKazei24B")
        ' The Name25 to Name30 columns are copied by name, like the A and B columns beside them.
        columnMap.Add("JigyoKazeiName25", "JigyoKazeiName25")
        columnMap.Add("JigyoKazei25A", "JigyoKazei25A")
        columnMap.Add("JigyoKazei25B", "JigyoKazei25B")
        columnMap.Add("JigyoKazei25C", "JigyoKazei25C")
        columnMap.Add("JigyoKazei25D", "")
        columnMap.Add("JigyoKazei25E", "JigyoKazei25D")
        columnMap.Add("JigyoKazeiName26", "JigyoKazeiName26")
        columnMap.Add("JigyoKazei26A", "JigyoKazei26A")
        columnMap.Add("JigyoKazei26B", "JigyoKazei26B")
        columnMap.Add("JigyoKazei26C", "JigyoKazei26C")
        columnMap.Add("JigyoKazei26D", "")
        columnMap.Add("JigyoKazei26E", "JigyoKazei26D")
        columnMap.Add("JigyoKazeiName27", "JigyoKazeiName27")
        columnMap.Add("JigyoKazei27A", "JigyoKazei27A")
        columnMap.Add("JigyoKazei27B", "JigyoKazei27B")
        columnMap.Add("JigyoKazei27C", "JigyoKazei27C")
        columnMap.Add("JigyoKazei27D", "")
        columnMap.Add("JigyoKazei27E", "JigyoKazei27D")
        columnMap.Add("JigyoKazeiName28", "JigyoKazeiName28")
        columnMap.Add("JigyoKazei28A", "JigyoKazei28A")
        columnMap.Add("JigyoKazei28B", "JigyoKazei28B")
        columnMap.Add("JigyoKazei28C", "JigyoKazei28C")
        columnMap.Add("JigyoKazei28D", "")
        columnMap.Add("JigyoKazei28E", "JigyoKazei28D")
        columnMap.Add("JigyoKazeiName29", "JigyoKazeiName29")
        columnMap.Add("JigyoKazei29A", "JigyoKazei29A")
        columnMap.Add("JigyoKazei29B", "JigyoKazei29B")
        columnMap.Add("JigyoKazei29C", "JigyoKazei29C")
        columnMap.Add("JigyoKazei29D", "")
        columnMap.Add("JigyoKazei29E", "JigyoKazei29D")
        columnMap.Add("JigyoKazeiName30", "JigyoKazeiName30")
        columnMap.Add("JigyoKazei30A", "JigyoKazei30A")
        columnMap.Add("JigyoKazei30B", "JigyoKazei30B")
        columnMap.Add("JigyoKazei30C", "JigyoKazei30C")
        columnMap.Add("JigyoKazei30D", "")
        columnMap.Add("JigyoKazei30E", "JigyoKazei30D")
        columnMap.Add("JigyoKazei31A", "JigyoKazei31A")
        columnMap.Add("JigyoKazei31B", "JigyoKazei31B")
        columnMap.Add("JigyoKazei31C", "JigyoKazei31C")
        columnMap.Add("JigyoKazei31D", "")
        columnMap.Add("JigyoKazei31E", "JigyoKazei31D")
        columnMap.Add("JigyoKazei32A", "JigyoKazei32A")
        columnMap.Add("JigyoKazei32B", "JigyoKazei32B")
        columnMap.Add("JigyoKazei32C", "JigyoKazei32C")
        columnMap.Add("JigyoKazei32D", "")
        columnMap.Add("JigyoKazei32E", "JigyoKazei32D")
        ' The list stops at 33A. The group 34 keys found in the 10% maps have no entry here.
        columnMap.Add("JigyoKazei33A", "JigyoKazei33A")

        ''データコピー
        CopyRowData(insertRow, selectRow, columnMap, usercontext.User.UserID)

        ' This is set after the copy, so nothing the copy writes to this column survives.
        insertRow.JigyoKazeiZeiTekiyoKbn = "1"

        ' RemoveAt takes the row out of the collection instead of marking it Deleted, so
        ' change tracking is left with no deletion. Only the first row goes. With two or more
        ' rows, the rest stay beside the new one, so the single-row rule depends on the table
        ' never holding more than one.
        If 0 < insertTable.Rows.Count Then
            ' The removal comes after both CopyRowData and the JigyoKazeiZeiTekiyoKbn assignment.
            ' If either of them throws, the 8% table still holds its previous row.
            insertTable.Rows.RemoveAt(0)
        End If

        'インサート
        insertTable.AddT_Shz8perJigyoKazeiRow(insertRow)

        ' Sets every row, including the new one, to Unchanged, so the table reports no pending
        ' insert or delete afterwards.
        insertTable.AcceptChanges()


    End Sub

    ''' <summary>
    ''' Set10PerKazeiNogyoDataFromV272NogyoKazei
    ''' 農協等消費税消費税額を計算するV272の課税売上,消費税額を旧課税売上,旧消費税額へコピーする
    ''' </summary>
    ''' <param name="usercontext"></param>
    ''' <remarks></remarks>
    Private Sub Set10PerKazeiNogyoDataFromV272NogyoKazei(ByVal usercontext As UserContextData)

        ' Fills the single 10% agricultural row from the first V272 row, using an explicit
        ' column map with the same key and value roles as the business schedule.
        Dim selectRow As DataRow
        ' This typed row of the 10% agricultural table is created from insertTable below, so it
        ' has that table's columns.
        Dim insertRow As Shz10PerKazeiNogyoData.T_Shz10PerKazeiNogyoRow

        ' The map is built entry by entry. Dictionary.Add rejects a repeated key, so each 10%
        ' column may appear only once.
        Dim columnMap As Dictionary(Of String, String)

        ' An empty V272 table makes Rows(0) throw here, before the target table changes.
        selectRow = dataResultDs.ShzV272NogyoKazei.T_ShzV272NogyoKazei.Rows(0)

        ' SetV272NogyoKazeiDataFrom10PerKazeiNogyo reads row 0 of this same table. The two methods
        ' pass the agricultural row between the V272 and 10% layouts.
        Dim insertTable As Shz10PerKazeiNogyoData.T_Shz10PerKazeiNogyoDataTable
        insertTable = dataResultDs.Shz10PerKazeiNogyo.T_Shz10PerKazeiNogyo

        'NEWROWでインサート行作成
        insertRow = insertTable.NewT_Shz10PerKazeiNogyoRow()

        'カラムマップの作成
        columnMap = New Dictionary(Of String, String)()

        ' JimushoID and NaibuID keep their values, copied by name from the V272 row.
        columnMap.Add("JimushoID", "JimushoID")
        columnMap.Add("NaibuID", "NaibuID")
        ' In each group, 10% A and B copy by name, 10% D takes V272 C, and 10% C, E and F pair
        ' with no source. Group 1 example: V272 1C lands in 10% 1D, and the reverse method reads
        ' 10% 1D back into V272 1C.
        columnMap.Add("NogyoKazei1A", "NogyoKazei1A")
        columnMap.Add("NogyoKazei1B", "NogyoKazei1B")
        columnMap.Add("NogyoKazei1C", "")
        columnMap.Add("NogyoKazei1D", "NogyoKazei1C")
        columnMap.Add("NogyoKazei1E", "")
        columnMap.Add("NogyoKazei1F", "")
        ' The 2Kaji group has no B column. Its D still takes V272 C by the same rule, and the
        ' 2Jigyo group below follows the full pattern.
        columnMap.Add("NogyoKazei2KajiA", "NogyoKazei2KajiA")
        columnMap.Add("NogyoKazei2KajiC", "")
        columnMap.Add("NogyoKazei2KajiD", "NogyoKazei2KajiC")
        columnMap.Add("NogyoKazei2KajiE", "")
        columnMap.Add("NogyoKazei2KajiF", "")
        columnMap.Add("NogyoKazei2JigyoA", "NogyoKazei2JigyoA")
        columnMap.Add("NogyoKazei2JigyoB", "NogyoKazei2JigyoB")
        columnMap.Add("NogyoKazei2JigyoC", "")
        columnMap.Add("NogyoKazei2JigyoD", "NogyoKazei2JigyoC")
        columnMap.Add("NogyoKazei2JigyoE", "")
        columnMap.Add("NogyoKazei2JigyoF", "")
        columnMap.Add("NogyoKazei3A", "NogyoKazei3A")
        columnMap.Add("NogyoKazei3B", "NogyoKazei3B")
        columnMap.Add("NogyoKazei3C", "")
        columnMap.Add("NogyoKazei3D", "NogyoKazei3C")
        columnMap.Add("NogyoKazei3E", "")
        columnMap.Add("NogyoKazei3F", "")
        ' Misei breaks the pattern. Both 10% MiseiC and 10% MiseiD take V272 MiseiC, so one source
        ' value fills two columns. The reverse method reads V272 MiseiC from 10% MiseiD, because
        ' NogyoKazeiMiseiC begins with NogyoKazei and ends with C.
        columnMap.Add("NogyoKazeiMiseiC", "NogyoKazeiMiseiC")
        columnMap.Add("NogyoKazeiMiseiD", "NogyoKazeiMiseiC")
        columnMap.Add("NogyoKazeiMiseiE", "")
        columnMap.Add("NogyoKazeiMiseiF", "")
        columnMap.Add("NogyoKazei4A", "NogyoKazei4A")
        columnMap.Add("NogyoKazei4B", "NogyoKazei4B")
        columnMap.Add("NogyoKazei4C", "")
        columnMap.Add("NogyoKazei4D", "NogyoKazei4C")
        columnMap.Add("NogyoKazei4E", "")
        columnMap.Add("NogyoKazei4F", "")
        ' Groups 5 to 7 hold only an A column each.
        columnMap.Add("NogyoKazei5A", "NogyoKazei5A")
        columnMap.Add("NogyoKazei6A", "NogyoKazei6A")
        columnMap.Add("NogyoKazei7A", "NogyoKazei7A")
        columnMap.Add("NogyoKazei8A", "NogyoKazei8A")
        columnMap.Add("NogyoKazei8B", "NogyoKazei8B")
        columnMap.Add("NogyoKazei8C", "")
        columnMap.Add("NogyoKazei8D", "NogyoKazei8C")
        columnMap.Add("NogyoKazei8E", "")
        columnMap.Add("NogyoKazei8F", "")
        columnMap.Add("NogyoKazei9A", "NogyoKazei9A")
        columnMap.Add("NogyoKazei9B", "NogyoKazei9B")
        columnMap.Add("NogyoKazei9C", "")
        columnMap.Add("NogyoKazei9D", "NogyoKazei9C")
        columnMap.Add("NogyoKazei9E", "")
        columnMap.Add("NogyoKazei9F", "")
        columnMap.Add("NogyoKazei10A", "NogyoKazei10A")
        columnMap.Add("NogyoKazei10B", "NogyoKazei10B")
        columnMap.Add("NogyoKazei10C", "")
        columnMap.Add("NogyoKazei10D", "NogyoKazei10C")
        columnMap.Add("NogyoKazei10E", "")
        columnMap.Add("NogyoKazei10F", "")
        columnMap.Add("NogyoKazei11A", "NogyoKazei11A")
        columnMap.Add("NogyoKazei11B", "NogyoKazei11B")
        columnMap.Add("NogyoKazei11C", "")
        columnMap.Add("NogyoKazei11D", "NogyoKazei11C")
        columnMap.Add("NogyoKazei11E", "")
        columnMap.Add("NogyoKazei11F", "")
        columnMap.Add("NogyoKazei12A", "NogyoKazei12A")
        columnMap.Add("NogyoKazei12B", "NogyoKazei12B")
        columnMap.Add("NogyoKazei12C", "")
        columnMap.Add("NogyoKazei12D", "NogyoKazei12C")
        columnMap.Add("NogyoKazei12E", "")
        columnMap.Add("NogyoKazei12F", "")
        columnMap.Add("NogyoKazei13A", "NogyoKazei13A")
        ' Groups 13 to 16 and 18 have no B column here. Each still maps D from V272 C and leaves
        ' C, E and F without a source.
        columnMap.Add("NogyoKazei13C", "")
        columnMap.Add("NogyoKazei13D", "NogyoKazei13C")
        columnMap.Add("NogyoKazei13E", "")
        columnMap.Add("NogyoKazei13F", "")
        columnMap.Add("NogyoKazei14A", "NogyoKazei14A")
        columnMap.Add("NogyoKazei14C", "")
        columnMap.Add("NogyoKazei14D", "NogyoKazei14C")
        columnMap.Add("NogyoKazei14E", "")
        columnMap.Add("NogyoKazei14F", "")
        columnMap.Add("NogyoKazei15A", "NogyoKazei15A")
        columnMap.Add("NogyoKazei15C", "")
        columnMap.Add("NogyoKazei15D", "NogyoKazei15C")
        columnMap.Add("NogyoKazei15E", "")
        columnMap.Add("NogyoKazei15F", "")
        columnMap.Add("NogyoKazei16A", "NogyoKazei16A")
        columnMap.Add("NogyoKazei16C", "")
        columnMap.Add("NogyoKazei16D", "NogyoKazei16C")
        columnMap.Add("NogyoKazei16E", "")
        columnMap.Add("NogyoKazei16F", "")
        columnMap.Add("NogyoKazei17A", "NogyoKazei17A")
        columnMap.Add("NogyoKazei17B", "NogyoKazei17B")
        columnMap.Add("NogyoKazei17C", "")
        columnMap.Add("NogyoKazei17D", "NogyoKazei17C")
        columnMap.Add("NogyoKazei17E", "")
        columnMap.Add("NogyoKazei17F", "")
        columnMap.Add("NogyoKazei18A", "NogyoKazei18A")
        columnMap.Add("NogyoKazei18C", "")
        columnMap.Add("NogyoKazei18D", "NogyoKazei18C")
        columnMap.Add("NogyoKazei18E", "")
        columnMap.Add("NogyoKazei18F", "")
        columnMap.Add("NogyoKazei19A", "NogyoKazei19A")
        columnMap.Add("NogyoKazei19B", "NogyoKazei19B")
        ' Groups 19, 20, 23 and 26 carry only A and B, copied by name.
        columnMap.Add("NogyoKazei20A", "NogyoKazei20A")
        columnMap.Add("NogyoKazei20B", "NogyoKazei20B")
        columnMap.Add("NogyoKazei21A", "NogyoKazei21A")
        columnMap.Add("NogyoKazei21B", "NogyoKazei21B")
        columnMap.Add("NogyoKazei21C", "")
        columnMap.Add("NogyoKazei21D", "NogyoKazei21C")
        columnMap.Add("NogyoKazei21E", "")
        columnMap.Add("NogyoKazei21F", "")
        columnMap.Add("NogyoKazei22A", "NogyoKazei22A")
        columnMap.Add("NogyoKazei22B", "NogyoKazei22B")
        columnMap.Add("NogyoKazei22C", "")
        columnMap.Add("NogyoKazei22D", "NogyoKazei22C")
        columnMap.Add("NogyoKazei22E", "")
        columnMap.Add("NogyoKazei22F", "")
        columnMap.Add("NogyoKazei23A", "NogyoKazei23A")
        columnMap.Add("NogyoKazei23B", "NogyoKazei23B")
        columnMap.Add("NogyoKazei24A", "NogyoKazei24A")
        columnMap.Add("NogyoKazei24B", "NogyoKazei24B")
        columnMap.Add("NogyoKazei24C", "")
        columnMap.Add("NogyoKazei24D", "NogyoKazei24C")
        columnMap.Add("NogyoKazei24E", "")
        columnMap.Add("NogyoKazei24F", "")
        columnMap.Add("NogyoKazei25A", "NogyoKazei25A")
        columnMap.Add("NogyoKazei25B", "NogyoKazei25B")
        columnMap.Add("NogyoKazei25C", "")
        columnMap.Add("NogyoKazei25D", "NogyoKazei25C")
        columnMap.Add("NogyoKazei25E", "")
        columnMap.Add("NogyoKazei25F", "")
        columnMap.Add("NogyoKazei26A", "NogyoKazei26A")
        columnMap.Add("NogyoKazei26B", "NogyoKazei26B")
        ' NogyoKazeiName27 to Name29 are copied by name, each just ahead of its group's amount
        ' columns.
        columnMap.Add("NogyoKazeiName27", "NogyoKazeiName27")
        columnMap.Add("NogyoKazei27A", "NogyoKazei27A")
        columnMap.Add("NogyoKazei27B", "NogyoKazei27B")
        columnMap.Add("NogyoKazei27C", "")
        columnMap.Add("NogyoKazei27D", "NogyoKazei27C")
        columnMap.Add("NogyoKazei27E", "")
        columnMap.Add("NogyoKazei27F", "")
        columnMap.Add("NogyoKazeiName28", "NogyoKazeiName28")
        columnMap.Add("NogyoKazei28A", "NogyoKazei28A")
        columnMap.Add("NogyoKazei28B", "NogyoKazei28B")
        columnMap.Add("NogyoKazei28C", "")
        columnMap.Add("NogyoKazei28D", "NogyoKazei28C")
        columnMap.Add("NogyoKazei28E", "")
        columnMap.Add("NogyoKazei28F", "")
        columnMap.Add("NogyoKazeiName29", "NogyoKazeiName29")
        columnMap.Add("NogyoKazei29A", "NogyoKazei29A")
        columnMap.Add("NogyoKazei29B", "NogyoKazei29B")
        columnMap.Add("NogyoKazei29C", "")
        columnMap.Add("NogyoKazei29D", "NogyoKazei29C")
        columnMap.Add("NogyoKazei29E", "")
        columnMap.Add("NogyoKazei29F", "")
        columnMap.Add("NogyoKazei30A", "NogyoKazei30A")
        columnMap.Add("NogyoKazei30B", "NogyoKazei30B")
        columnMap.Add("NogyoKazei30C", "")
        columnMap.Add("NogyoKazei30D", "NogyoKazei30C")
        columnMap.Add("NogyoKazei30E", "")
        columnMap.Add("NogyoKazei30F", "")
        columnMap.Add("NogyoKazei31A", "NogyoKazei31A")
        columnMap.Add("NogyoKazei31B", "NogyoKazei31B")
        columnMap.Add("NogyoKazei31C", "")
        columnMap.Add("NogyoKazei31D", "NogyoKazei31C")
        columnMap.Add("NogyoKazei31E", "")
        columnMap.Add("NogyoKazei31F", "")
        ' Groups 32 to 36 hold only an A column each, copied by name. The list ends at 36A.
        columnMap.Add("NogyoKazei32A", "NogyoKazei32A")
        columnMap.Add("NogyoKazei33A", "NogyoKazei33A")
        columnMap.Add("NogyoKazei34A", "NogyoKazei34A")
        columnMap.Add("NogyoKazei35A", "NogyoKazei35A")
        columnMap.Add("NogyoKazei36A", "NogyoKazei36A")

        ''データコピー
        CopyRowData(insertRow, selectRow, columnMap, usercontext.User.UserID)

        ' Same replacement as in the business schedule: only the first existing row is
        ' removed, and the removal leaves no Deleted row behind.
        If 0 < insertTable.Rows.Count Then
            ' The copy has already finished here. If CopyRowData throws, the agricultural table
            ' keeps its old row.
            insertTable.Rows.RemoveAt(0)
        End If
        'インサート
        insertTable.AddT_Shz10PerKazeiNogyoRow(insertRow)

        ' After this the new row is Unchanged, not Added.
        insertTable.AcceptChanges()


    End Sub

    ''' <summary>
    ''' SetV272NogyoKazeiDataFrom10PerKazeiNogyo
    ''' 消費税額を計算する農協等のデータをV272の課税売上、消費税額へコピーする
    ''' </summary>
    ''' <param name="usercontext"></param>
    ''' <remarks></remarks>
    Private Sub SetV272NogyoKazeiDataFrom10PerKazeiNogyo(ByVal usercontext As UserContextData)

        ' Fills the single V272 row from the first 10% agricultural row. Here the map is built
        ' from the V272 table's own columns, so each column is copied from the source column
        ' of the same name, save that each V272 NogyoKazei C column takes the 10% D column, as
        ' the forward map put V272 C into 10% D.
        Dim selectRow As DataRow
        ' The columns of this typed V272 agricultural row drive the map built below.
        Dim insertRow As ShzV272NogyoKazeiData.T_ShzV272NogyoKazeiRow

        ' The map is filled only from insertTable.Columns in the loop below. Its keys are exactly
        ' the V272 columns minus the two skipped ones.
        Dim columnMap As Dictionary(Of String, String)

        ' An empty 10% agricultural table makes Rows(0) throw here.
        selectRow = dataResultDs.Shz10PerKazeiNogyo.T_Shz10PerKazeiNogyo.Rows(0)

        ' Set10PerKazeiNogyoDataFromV272NogyoKazei reads row 0 of this target table, so the pair
        ' of methods moves the agricultural row both ways.
        Dim insertTable As ShzV272NogyoKazeiData.T_ShzV272NogyoKazeiDataTable
        insertTable = dataResultDs.ShzV272NogyoKazei.T_ShzV272NogyoKazei


        'NEWROWでインサート行作成
        insertRow = insertTable.NewT_ShzV272NogyoKazeiRow()

        'カラムマップの作成
        columnMap = New Dictionary(Of String, String)()

        ''実テーブルのカラムからマップを作成
        For Each temp As DataColumn In insertTable.Columns

            ''排他制御用カラムは対象外
            If {"RowVersion", "LastUpdateTime"}.Contains(temp.ColumnName) Then
                ' RowVersion and LastUpdateTime get no map entry, so they are not among the keys
                ' handed to CopyRowData.
                Continue For
            End If
            ' Key and value are the same name, but for the C columns. DataTable column names are
            ' unique, so Add never meets a duplicate key. A column added to the V272 schema joins
            ' the copy without any change here.
            If temp.ColumnName.StartsWith("NogyoKazei") AndAlso temp.ColumnName.EndsWith("C") Then
                ' NogyoKazei1C has 12 characters, so Substring(0, 11) gives NogyoKazei1 and the
                ' key pairs with NogyoKazei1D. NogyoKazei2KajiC pairs with NogyoKazei2KajiD. The
                ' forward map gave 10% C no source except for Misei, so V272 C is read from the D
                ' column that received V272 C.
                columnMap.Add(temp.ColumnName, temp.ColumnName.Substring(0, temp.ColumnName.Length - 1) & "D")
            Else
                ' The A, B, Name and ID columns take the 10% column of the same name. A V272
                ' column absent from the 10% table still enters the map, and the outcome then
                ' rests on CopyRowData.
                columnMap.Add(temp.ColumnName, temp.ColumnName)
            End If
        Next

        ''データコピー
        CopyRowData(insertRow, selectRow, columnMap, usercontext.User.UserID)

        ' Only the first existing row is removed before the new one is added.
        If 0 < insertTable.Rows.Count Then
            ' This runs after the copy, so a failure in CopyRowData leaves the old V272 row in
            ' place.
            insertTable.Rows.RemoveAt(0)
        End If
        'インサート
        insertTable.AddT_ShzV272NogyoKazeiRow(insertRow)

        ' Leaves the new row Unchanged, so the table shows no pending insert.
        insertTable.AcceptChanges()

    End Sub

#End Region

End Class
