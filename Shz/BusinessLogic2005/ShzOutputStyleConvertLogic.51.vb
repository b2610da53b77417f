' Converts the farming and real-estate income data in the shared dataResultDs dataset between the
' Shz10Per tables and their ShzVR060 counterparts, one row at a time. Each method reads row 0 of
' its source table and creates a new, detached row for the target table. It fills that row through
' CopyRowData, using a dictionary that pairs column names of the two row types. It then drops the
' target table's first row, appends the new row and calls AcceptChanges on the table. Farming data
' converts in both directions, and the second method's map mirrors the first; real-estate data
' converts only toward VR060 here.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.Data2005.Shz10PerJimushoKanriData
Imports Jalnorex.Ixvorio.Shz.Data2005.Shz10PerKazeiFudosanData
Imports Jalnorex.Ixvorio.Shz.Data2005.Shz10PerKazeiNogyoData

Partial Public Class ShzOutputStyleConvertLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' VR060_課税農業用のデータを10%課税農業所得のデータから作成します。
    ''' </summary>
    Private Sub SetVR060KazeiNogyoDataFrom10PerKazeiNogyo(ByVal usercontext As UserContextData)
        ' The source is always row 0, so T_Shz10PerKazeiNogyo must hold at least one row or the
        ' indexer throws before anything is written; any rows after the first are ignored.
        Dim sourceDr As DataRow = dataResultDs.Shz10PerKazeiNogyo.T_Shz10PerKazeiNogyo(0)
        ' The target is the VR060 farming table of the same dataset, so the result stays in
        ' dataResultDs for later steps instead of being returned.
        Dim destDt As ShzVR060KazeiNogyoData.T_ShzVR060KazeiNogyoDataTable = dataResultDs.ShzVR060KazeiNogyo.T_ShzVR060KazeiNogyo
        ' NewT_ShzVR060KazeiNogyoRow gives a row that follows the table's schema and defaults but
        ' is not yet in the table, so filling it cannot disturb the current contents until the
        ' swap below.
        Dim destDr As ShzVR060KazeiNogyoData.T_ShzVR060KazeiNogyoRow = destDt.NewT_ShzVR060KazeiNogyoRow()
        Dim columnNameMap As Dictionary(Of String, String)

        ' Each entry pairs a column name on one row type with a column name on the other.
        ' Dictionary.Add throws ArgumentException on a repeated key, so each name may appear only
        ' once on the key side; the same name may still appear again as a value.
        columnNameMap = New Dictionary(Of String, String)
        With columnNameMap
            .Add("JimushoID", "JimushoID")
            .Add("NaibuID", "NaibuID")
            .Add("NogyoKazei1A", "NogyoKazei1A")
            .Add("NogyoKazei1B", "NogyoKazei1B")
            .Add("NogyoKazei1C", "NogyoKazei1C")
            ' Here the pair shifts: the D name is matched with the E name. The same shift occurs
            ' in the 2Kaji, 2Jigyo, 3, Misei, 4, 9, 11, 12 and 27 to 31 groups. The reverse method
            ' holds the mirror pair (1E with 1D), so a change to one map must be matched in the
            ' other.
            .Add("NogyoKazei1D", "NogyoKazei1E")
            .Add("NogyoKazei1F", "NogyoKazei1F")
            .Add("NogyoKazei2KajiA", "NogyoKazei2KajiA")
            .Add("NogyoKazei2KajiC", "NogyoKazei2KajiC")
            ' Like the 1D/1E pair, 2KajiD and 2KajiE are matched crosswise; 2KajiB has no entry,
            ' so that column is left to whatever CopyRowData does with unmapped columns.
            .Add("NogyoKazei2KajiD", "NogyoKazei2KajiE")
            .Add("NogyoKazei2KajiF", "NogyoKazei2KajiF")
            .Add("NogyoKazei2JigyoA", "NogyoKazei2JigyoA")
            .Add("NogyoKazei2JigyoB", "NogyoKazei2JigyoB")
            .Add("NogyoKazei2JigyoC", "NogyoKazei2JigyoC")
            .Add("NogyoKazei2JigyoD", "NogyoKazei2JigyoE")
            .Add("NogyoKazei2JigyoF", "NogyoKazei2JigyoF")
            .Add("NogyoKazei3A", "NogyoKazei3A")
            .Add("NogyoKazei3B", "NogyoKazei3B")
            .Add("NogyoKazei3C", "NogyoKazei3C")
            .Add("NogyoKazei3D", "NogyoKazei3E")
            .Add("NogyoKazei3F", "NogyoKazei3F")
            ' The Misei group starts at C; there are no A or B entries, and D is matched with E as
            ' in the numbered groups.
            .Add("NogyoKazeiMiseiC", "NogyoKazeiMiseiC")
            .Add("NogyoKazeiMiseiD", "NogyoKazeiMiseiE")
            .Add("NogyoKazeiMiseiF", "NogyoKazeiMiseiF")
            .Add("NogyoKazei4A", "NogyoKazei4A")
            .Add("NogyoKazei4B", "NogyoKazei4B")
            .Add("NogyoKazei4C", "NogyoKazei4C")
            .Add("NogyoKazei4D", "NogyoKazei4E")
            .Add("NogyoKazei4F", "NogyoKazei4F")
            .Add("NogyoKazei5A", "NogyoKazei5A")
            ' Groups 5, 6 and 7 map only their A column, name to same name.
            .Add("NogyoKazei6A", "NogyoKazei6A")
            .Add("NogyoKazei7A", "NogyoKazei7A")
            .Add("NogyoKazei8A", "NogyoKazei8A")
            .Add("NogyoKazei8B", "NogyoKazei8B")
            .Add("NogyoKazei8C", "NogyoKazei8C")
            .Add("NogyoKazei8F", "NogyoKazei8F")
            ' A G name paired with String.Empty marks a column with no partner of a real name. How
            ' CopyRowData treats an empty partner decides that column's content. Groups 8, 9, 10,
            ' 11, 12, 13 to 18, 21, 22, 24, 25 and 27 to 31 all have such a G entry in this map,
            ' and the reverse map has no G entries at all.
            .Add("NogyoKazei8G", String.Empty)
            .Add("NogyoKazei9A", "NogyoKazei9A")
            .Add("NogyoKazei9B", "NogyoKazei9B")
            .Add("NogyoKazei9C", "NogyoKazei9C")
            .Add("NogyoKazei9D", "NogyoKazei9E")
            ' 9E is a key with an empty partner, while 9D already names 9E as its value. Keys and
            ' values are checked separately, so this pairing does not trip Dictionary.Add; the
            ' same pattern repeats in groups 11, 12 and 27 to 31.
            .Add("NogyoKazei9E", String.Empty)
            .Add("NogyoKazei9F", "NogyoKazei9F")
            .Add("NogyoKazei9G", String.Empty)
            .Add("NogyoKazei10A", "NogyoKazei10A")
            .Add("NogyoKazei10B", "NogyoKazei10B")
            .Add("NogyoKazei10C", "NogyoKazei10C")
            .Add("NogyoKazei10F", "NogyoKazei10F")
            .Add("NogyoKazei10G", String.Empty)
            .Add("NogyoKazei11A", "NogyoKazei11A")
            .Add("NogyoKazei11B", "NogyoKazei11B")
            .Add("NogyoKazei11C", "NogyoKazei11C")
            .Add("NogyoKazei11D", "NogyoKazei11E")
            .Add("NogyoKazei11E", String.Empty)
            .Add("NogyoKazei11F", "NogyoKazei11F")
            .Add("NogyoKazei11G", String.Empty)
            .Add("NogyoKazei12A", "NogyoKazei12A")
            .Add("NogyoKazei12B", "NogyoKazei12B")
            .Add("NogyoKazei12C", "NogyoKazei12C")
            .Add("NogyoKazei12D", "NogyoKazei12E")
            .Add("NogyoKazei12E", String.Empty)
            .Add("NogyoKazei12F", "NogyoKazei12F")
            .Add("NogyoKazei12G", String.Empty)
            ' Groups 13 to 16 and 18 have no B entry, and no D or E entry; only A, C and F are
            ' paired by name, and G has an empty partner.
            .Add("NogyoKazei13A", "NogyoKazei13A")
            .Add("NogyoKazei13C", "NogyoKazei13C")
            .Add("NogyoKazei13F", "NogyoKazei13F")
            .Add("NogyoKazei13G", String.Empty)
            .Add("NogyoKazei14A", "NogyoKazei14A")
            .Add("NogyoKazei14C", "NogyoKazei14C")
            .Add("NogyoKazei14F", "NogyoKazei14F")
            .Add("NogyoKazei14G", String.Empty)
            .Add("NogyoKazei15A", "NogyoKazei15A")
            .Add("NogyoKazei15C", "NogyoKazei15C")
            .Add("NogyoKazei15F", "NogyoKazei15F")
            .Add("NogyoKazei15G", String.Empty)
            .Add("NogyoKazei16A", "NogyoKazei16A")
            .Add("NogyoKazei16C", "NogyoKazei16C")
            .Add("NogyoKazei16F", "NogyoKazei16F")
            .Add("NogyoKazei16G", String.Empty)
            .Add("NogyoKazei17A", "NogyoKazei17A")
            .Add("NogyoKazei17B", "NogyoKazei17B")
            .Add("NogyoKazei17C", "NogyoKazei17C")
            .Add("NogyoKazei17F", "NogyoKazei17F")
            .Add("NogyoKazei17G", String.Empty)
            .Add("NogyoKazei18A", "NogyoKazei18A")
            .Add("NogyoKazei18C", "NogyoKazei18C")
            .Add("NogyoKazei18F", "NogyoKazei18F")
            .Add("NogyoKazei18G", String.Empty)
            ' Groups 19, 20, 23 and 26 carry only A and B, with identical names on both sides.
            .Add("NogyoKazei19A", "NogyoKazei19A")
            .Add("NogyoKazei19B", "NogyoKazei19B")
            .Add("NogyoKazei20A", "NogyoKazei20A")
            .Add("NogyoKazei20B", "NogyoKazei20B")
            .Add("NogyoKazei21A", "NogyoKazei21A")
            .Add("NogyoKazei21B", "NogyoKazei21B")
            .Add("NogyoKazei21C", "NogyoKazei21C")
            .Add("NogyoKazei21F", "NogyoKazei21F")
            .Add("NogyoKazei21G", String.Empty)
            .Add("NogyoKazei22A", "NogyoKazei22A")
            .Add("NogyoKazei22B", "NogyoKazei22B")
            .Add("NogyoKazei22C", "NogyoKazei22C")
            .Add("NogyoKazei22F", "NogyoKazei22F")
            .Add("NogyoKazei22G", String.Empty)
            .Add("NogyoKazei23A", "NogyoKazei23A")
            .Add("NogyoKazei23B", "NogyoKazei23B")
            .Add("NogyoKazei24A", "NogyoKazei24A")
            .Add("NogyoKazei24B", "NogyoKazei24B")
            .Add("NogyoKazei24C", "NogyoKazei24C")
            .Add("NogyoKazei24F", "NogyoKazei24F")
            .Add("NogyoKazei24G", String.Empty)
            .Add("NogyoKazei25A", "NogyoKazei25A")
            .Add("NogyoKazei25B", "NogyoKazei25B")
            .Add("NogyoKazei25C", "NogyoKazei25C")
            .Add("NogyoKazei25F", "NogyoKazei25F")
            .Add("NogyoKazei25G", String.Empty)
            .Add("NogyoKazei26A", "NogyoKazei26A")
            .Add("NogyoKazei26B", "NogyoKazei26B")
            ' The Name27, Name28 and Name29 entries copy a label column of the same name alongside
            ' the amount columns of their groups.
            .Add("NogyoKazeiName27", "NogyoKazeiName27")
            .Add("NogyoKazei27A", "NogyoKazei27A")
            .Add("NogyoKazei27B", "NogyoKazei27B")
            .Add("NogyoKazei27C", "NogyoKazei27C")
            .Add("NogyoKazei27D", "NogyoKazei27E")
            .Add("NogyoKazei27E", String.Empty)
            .Add("NogyoKazei27F", "NogyoKazei27F")
            .Add("NogyoKazei27G", String.Empty)
            .Add("NogyoKazeiName28", "NogyoKazeiName28")
            .Add("NogyoKazei28A", "NogyoKazei28A")
            .Add("NogyoKazei28B", "NogyoKazei28B")
            .Add("NogyoKazei28C", "NogyoKazei28C")
            .Add("NogyoKazei28D", "NogyoKazei28E")
            .Add("NogyoKazei28E", String.Empty)
            .Add("NogyoKazei28F", "NogyoKazei28F")
            .Add("NogyoKazei28G", String.Empty)
            .Add("NogyoKazeiName29", "NogyoKazeiName29")
            .Add("NogyoKazei29A", "NogyoKazei29A")
            .Add("NogyoKazei29B", "NogyoKazei29B")
            .Add("NogyoKazei29C", "NogyoKazei29C")
            .Add("NogyoKazei29D", "NogyoKazei29E")
            .Add("NogyoKazei29E", String.Empty)
            .Add("NogyoKazei29F", "NogyoKazei29F")
            .Add("NogyoKazei29G", String.Empty)
            .Add("NogyoKazei30A", "NogyoKazei30A")
            .Add("NogyoKazei30B", "NogyoKazei30B")
            .Add("NogyoKazei30C", "NogyoKazei30C")
            .Add("NogyoKazei30D", "NogyoKazei30E")
            .Add("NogyoKazei30E", String.Empty)
            .Add("NogyoKazei30F", "NogyoKazei30F")
            .Add("NogyoKazei30G", String.Empty)
            .Add("NogyoKazei31A", "NogyoKazei31A")
            .Add("NogyoKazei31B", "NogyoKazei31B")
            .Add("NogyoKazei31C", "NogyoKazei31C")
            .Add("NogyoKazei31D", "NogyoKazei31E")
            .Add("NogyoKazei31E", String.Empty)
            .Add("NogyoKazei31F", "NogyoKazei31F")
            .Add("NogyoKazei31G", String.Empty)
            ' Groups 32 to 36 map only their A column.
            .Add("NogyoKazei32A", "NogyoKazei32A")
            .Add("NogyoKazei33A", "NogyoKazei33A")
            .Add("NogyoKazei34A", "NogyoKazei34A")
            .Add("NogyoKazei35A", "NogyoKazei35A")
            .Add("NogyoKazei36A", "NogyoKazei36A")
        End With

        ' CopyRowData fills destDr from sourceDr following the map and also receives the current
        ' user's ID. Because destDr is still detached, a failure here leaves the target table as
        ' it was.
        CopyRowData(destDr, sourceDr, columnNameMap, usercontext.User.UserID)

        ' The table is treated as holding at most one row. Only the first row is removed, so with
        ' one old row the count goes 1, then 0, then 1 after the add; with two old rows the second
        ' would survive and the new row would come after it.
        If 0 < destDt.Rows.Count Then
            ' Rows.RemoveAt takes the row out of the collection rather than marking it Deleted, so
            ' no pending deletion is left for AcceptChanges to commit.
            destDt.Rows.RemoveAt(0)
        End If
        ' The row is added only after it is completely filled, so the table never exposes a
        ' half-copied row.
        destDt.AddT_ShzVR060KazeiNogyoRow(destDr)
        ' AcceptChanges marks the new row Unchanged, so the table reports no pending changes once
        ' the conversion finishes; an adapter Update would not see this row as an insert.
        destDt.AcceptChanges()

    End Sub

    ''' <summary>
    ''' 10%課税農業所得のデータを VR060_課税農業用から作成します。
    ''' </summary>
    Private Sub Set10PerKazeiNogyoDataFromVR060KazeiNogyo(ByVal usercontext As UserContextData)
        ' The reverse direction reads row 0 of the VR060 farming table, which must already hold a
        ' row, for example one produced by SetVR060KazeiNogyoDataFrom10PerKazeiNogyo or loaded
        ' elsewhere.
        Dim sourceDr As DataRow = dataResultDs.ShzVR060KazeiNogyo.T_ShzVR060KazeiNogyo(0)
        ' The result replaces the contents of the 10Per farming table in the same dataset.
        Dim destDt As Shz10PerKazeiNogyoData.T_Shz10PerKazeiNogyoDataTable = dataResultDs.Shz10PerKazeiNogyo.T_Shz10PerKazeiNogyo
        ' As in the forward method, the new row stays detached while it is filled.
        Dim destDr As Shz10PerKazeiNogyoData.T_Shz10PerKazeiNogyoRow = destDt.NewT_Shz10PerKazeiNogyoRow()
        Dim columnNameMap As Dictionary(Of String, String)

        ' This map mirrors the forward map. Where the forward map pairs 1D with 1E, this one pairs
        ' 1E with 1D. Names that were paired with String.Empty there are absent here, and other
        ' names take the empty partner instead.
        columnNameMap = New Dictionary(Of String, String)
        With columnNameMap
            .Add("JimushoID", "JimushoID")
            .Add("NaibuID", "NaibuID")
            .Add("NogyoKazei1A", "NogyoKazei1A")
            .Add("NogyoKazei1B", "NogyoKazei1B")
            .Add("NogyoKazei1C", "NogyoKazei1C")
            ' 1D gets an empty partner, and 1E takes the crosswise pair. The same D-empty, E-to-D
            ' pattern repeats for 2Kaji, 2Jigyo, 3, Misei, 4, 9, 11, 12 and 27 to 31.
            .Add("NogyoKazei1D", String.Empty)
            .Add("NogyoKazei1E", "NogyoKazei1D")
            .Add("NogyoKazei1F", "NogyoKazei1F")
            .Add("NogyoKazei2KajiA", "NogyoKazei2KajiA")
            .Add("NogyoKazei2KajiC", "NogyoKazei2KajiC")
            .Add("NogyoKazei2KajiD", String.Empty)
            .Add("NogyoKazei2KajiE", "NogyoKazei2KajiD")
            .Add("NogyoKazei2KajiF", "NogyoKazei2KajiF")
            .Add("NogyoKazei2JigyoA", "NogyoKazei2JigyoA")
            .Add("NogyoKazei2JigyoB", "NogyoKazei2JigyoB")
            .Add("NogyoKazei2JigyoC", "NogyoKazei2JigyoC")
            .Add("NogyoKazei2JigyoD", String.Empty)
            .Add("NogyoKazei2JigyoE", "NogyoKazei2JigyoD")
            .Add("NogyoKazei2JigyoF", "NogyoKazei2JigyoF")
            .Add("NogyoKazei3A", "NogyoKazei3A")
            .Add("NogyoKazei3B", "NogyoKazei3B")
            .Add("NogyoKazei3C", "NogyoKazei3C")
            .Add("NogyoKazei3D", String.Empty)
            .Add("NogyoKazei3E", "NogyoKazei3D")
            .Add("NogyoKazei3F", "NogyoKazei3F")
            .Add("NogyoKazeiMiseiC", "NogyoKazeiMiseiC")
            .Add("NogyoKazeiMiseiD", String.Empty)
            .Add("NogyoKazeiMiseiE", "NogyoKazeiMiseiD")
            .Add("NogyoKazeiMiseiF", "NogyoKazeiMiseiF")
            .Add("NogyoKazei4A", "NogyoKazei4A")
            .Add("NogyoKazei4B", "NogyoKazei4B")
            .Add("NogyoKazei4C", "NogyoKazei4C")
            .Add("NogyoKazei4D", String.Empty)
            .Add("NogyoKazei4E", "NogyoKazei4D")
            .Add("NogyoKazei4F", "NogyoKazei4F")
            .Add("NogyoKazei5A", "NogyoKazei5A")
            .Add("NogyoKazei6A", "NogyoKazei6A")
            .Add("NogyoKazei7A", "NogyoKazei7A")
            .Add("NogyoKazei8A", "NogyoKazei8A")
            .Add("NogyoKazei8B", "NogyoKazei8B")
            .Add("NogyoKazei8C", "NogyoKazei8C")
            ' In groups 8, 10, 13 to 18, 21, 22, 24 and 25 both D and E have empty partners. These
            ' are the groups whose G entry was empty in the forward map and that had no D pairing
            ' there.
            .Add("NogyoKazei8D", String.Empty)
            .Add("NogyoKazei8E", String.Empty)
            .Add("NogyoKazei8F", "NogyoKazei8F")
            ' Group 9 follows the crosswise D/E pattern rather than the both-empty pattern of
            ' group 8. This matches the forward map, where 9D pairs with 9E.
            .Add("NogyoKazei9A", "NogyoKazei9A")
            .Add("NogyoKazei9B", "NogyoKazei9B")
            .Add("NogyoKazei9C", "NogyoKazei9C")
            .Add("NogyoKazei9D", String.Empty)
            .Add("NogyoKazei9E", "NogyoKazei9D")
            .Add("NogyoKazei9F", "NogyoKazei9F")
            .Add("NogyoKazei10A", "NogyoKazei10A")
            .Add("NogyoKazei10B", "NogyoKazei10B")
            .Add("NogyoKazei10C", "NogyoKazei10C")
            .Add("NogyoKazei10D", String.Empty)
            .Add("NogyoKazei10E", String.Empty)
            .Add("NogyoKazei10F", "NogyoKazei10F")
            .Add("NogyoKazei11A", "NogyoKazei11A")
            .Add("NogyoKazei11B", "NogyoKazei11B")
            .Add("NogyoKazei11C", "NogyoKazei11C")
            .Add("NogyoKazei11D", String.Empty)
            .Add("NogyoKazei11E", "NogyoKazei11D")
            .Add("NogyoKazei11F", "NogyoKazei11F")
            .Add("NogyoKazei12A", "NogyoKazei12A")
            .Add("NogyoKazei12B", "NogyoKazei12B")
            .Add("NogyoKazei12C", "NogyoKazei12C")
            .Add("NogyoKazei12D", String.Empty)
            .Add("NogyoKazei12E", "NogyoKazei12D")
            .Add("NogyoKazei12F", "NogyoKazei12F")
            .Add("NogyoKazei13A", "NogyoKazei13A")
            .Add("NogyoKazei13C", "NogyoKazei13C")
            .Add("NogyoKazei13D", String.Empty)
            .Add("NogyoKazei13E", String.Empty)
            .Add("NogyoKazei13F", "NogyoKazei13F")
            .Add("NogyoKazei14A", "NogyoKazei14A")
            .Add("NogyoKazei14C", "NogyoKazei14C")
            .Add("NogyoKazei14D", String.Empty)
            .Add("NogyoKazei14E", String.Empty)
            .Add("NogyoKazei14F", "NogyoKazei14F")
            .Add("NogyoKazei15A", "NogyoKazei15A")
            .Add("NogyoKazei15C", "NogyoKazei15C")
            .Add("NogyoKazei15D", String.Empty)
            .Add("NogyoKazei15E", String.Empty)
            .Add("NogyoKazei15F", "NogyoKazei15F")
            .Add("NogyoKazei16A", "NogyoKazei16A")
            .Add("NogyoKazei16C", "NogyoKazei16C")
            .Add("NogyoKazei16D", String.Empty)
            .Add("NogyoKazei16E", String.Empty)
            .Add("NogyoKazei16F", "NogyoKazei16F")
            .Add("NogyoKazei17A", "NogyoKazei17A")
            .Add("NogyoKazei17B", "NogyoKazei17B")
            .Add("NogyoKazei17C", "NogyoKazei17C")
            .Add("NogyoKazei17D", String.Empty)
            .Add("NogyoKazei17E", String.Empty)
            .Add("NogyoKazei17F", "NogyoKazei17F")
            .Add("NogyoKazei18A", "NogyoKazei18A")
            .Add("NogyoKazei18C", "NogyoKazei18C")
            .Add("NogyoKazei18D", String.Empty)
            .Add("NogyoKazei18E", String.Empty)
            .Add("NogyoKazei18F", "NogyoKazei18F")
            .Add("NogyoKazei19A", "NogyoKazei19A")
            .Add("NogyoKazei19B", "NogyoKazei19B")
            .Add("NogyoKazei20A", "NogyoKazei20A")
            .Add("NogyoKazei20B", "NogyoKazei20B")
            .Add("NogyoKazei21A", "NogyoKazei21A")
            .Add("NogyoKazei21B", "NogyoKazei21B")
            .Add("NogyoKazei21C", "NogyoKazei21C")
            .Add("NogyoKazei21D", String.Empty)
            .Add("NogyoKazei21E", String.Empty)
            .Add("NogyoKazei21F", "NogyoKazei21F")
            .Add("NogyoKazei22A", "NogyoKazei22A")
            .Add("NogyoKazei22B", "NogyoKazei22B")
            .Add("NogyoKazei22C", "NogyoKazei22C")
            .Add("NogyoKazei22D", String.Empty)
            .Add("NogyoKazei22E", String.Empty)
            .Add("NogyoKazei22F", "NogyoKazei22F")
            .Add("NogyoKazei23A", "NogyoKazei23A")
            .Add("NogyoKazei23B", "NogyoKazei23B")
            .Add("NogyoKazei24A", "NogyoKazei24A")
            .Add("NogyoKazei24B", "NogyoKazei24B")
            .Add("NogyoKazei24C", "NogyoKazei24C")
            .Add("NogyoKazei24D", String.Empty)
            .Add("NogyoKazei24E", String.Empty)
            .Add("NogyoKazei24F", "NogyoKazei24F")
            .Add("NogyoKazei25A", "NogyoKazei25A")
            .Add("NogyoKazei25B", "NogyoKazei25B")
            .Add("NogyoKazei25C", "NogyoKazei25C")
            .Add("NogyoKazei25D", String.Empty)
            .Add("NogyoKazei25E", String.Empty)
            .Add("NogyoKazei25F", "NogyoKazei25F")
            .Add("NogyoKazei26A", "NogyoKazei26A")
            .Add("NogyoKazei26B", "NogyoKazei26B")
            ' Label columns Name27 to Name29 map to themselves in both directions.
            .Add("NogyoKazeiName27", "NogyoKazeiName27")
            .Add("NogyoKazei27A", "NogyoKazei27A")
            .Add("NogyoKazei27B", "NogyoKazei27B")
            .Add("NogyoKazei27C", "NogyoKazei27C")
            .Add("NogyoKazei27D", String.Empty)
            .Add("NogyoKazei27E", "NogyoKazei27D")
            .Add("NogyoKazei27F", "NogyoKazei27F")
            .Add("NogyoKazeiName28", "NogyoKazeiName28")
            .Add("NogyoKazei28A", "NogyoKazei28A")
            .Add("NogyoKazei28B", "NogyoKazei28B")
            .Add("NogyoKazei28C", "NogyoKazei28C")
            .Add("NogyoKazei28D", String.Empty)
            .Add("NogyoKazei28E", "NogyoKazei28D")
            .Add("NogyoKazei28F", "NogyoKazei28F")
            .Add("NogyoKazeiName29", "NogyoKazeiName29")
            .Add("NogyoKazei29A", "NogyoKazei29A")
            .Add("NogyoKazei29B", "NogyoKazei29B")
            .Add("NogyoKazei29C", "NogyoKazei29C")
            .Add("NogyoKazei29D", String.Empty)
            .Add("NogyoKazei29E", "NogyoKazei29D")
            .Add("NogyoKazei29F", "NogyoKazei29F")
            .Add("NogyoKazei30A", "NogyoKazei30A")
            .Add("NogyoKazei30B", "NogyoKazei30B")
            .Add("NogyoKazei30C", "NogyoKazei30C")
            .Add("NogyoKazei30D", String.Empty)
            .Add("NogyoKazei30E", "NogyoKazei30D")
            .Add("NogyoKazei30F", "NogyoKazei30F")
            .Add("NogyoKazei31A", "NogyoKazei31A")
            .Add("NogyoKazei31B", "NogyoKazei31B")
            .Add("NogyoKazei31C", "NogyoKazei31C")
            .Add("NogyoKazei31D", String.Empty)
            .Add("NogyoKazei31E", "NogyoKazei31D")
            .Add("NogyoKazei31F", "NogyoKazei31F")
            ' The map ends with the same single-column groups 32 to 36 as the forward map.
            .Add("NogyoKazei32A", "NogyoKazei32A")
            .Add("NogyoKazei33A", "NogyoKazei33A")
            .Add("NogyoKazei34A", "NogyoKazei34A")
            .Add("NogyoKazei35A", "NogyoKazei35A")
            .Add("NogyoKazei36A", "NogyoKazei36A")
        End With

        ' The copy runs in the same way as the forward method, with the current user's ID passed
        ' to CopyRowData.
        CopyRowData(destDr, sourceDr, columnNameMap, usercontext.User.UserID)

        ' This replaces the previous single row of the 10Per table. If the table was empty, the
        ' count check skips the removal and the new row simply becomes the only row.
        If 0 < destDt.Rows.Count Then
            destDt.Rows.RemoveAt(0)
        End If
        ' The row is appended only after it is filled completely.
        destDt.AddT_Shz10PerKazeiNogyoRow(destDr)
        ' The committed table holds the converted row in the Unchanged state, with no pending
        ' insert or delete.
        destDt.AcceptChanges()

    End Sub

    ''' <summary>
    ''' VR060_課税不動産所得のデータを10%課税不動産所得のデータから作成します。
    ''' </summary>
    Private Sub SetVR060KazeiFudosanDataFrom10PerKazeiFudosan(ByVal usercontext As UserContextData)
        ' The real-estate conversion also reads only row 0, so T_Shz10PerKazeiFudosan must contain
        ' a row before this runs.
        Dim sourceDr As DataRow = dataResultDs.Shz10PerKazeiFudosan.T_Shz10PerKazeiFudosan(0)
        ' The destination is the VR060 real-estate table of the shared dataset; no method here
        ' converts in the opposite direction.
        Dim destDt As ShzVR060KazeiFudosanData.T_ShzVR060KazeiFudosanDataTable = dataResultDs.ShzVR060KazeiFudosan.T_ShzVR060KazeiFudosan
        ' A detached row is built first, so the existing VR060 row stays in place until the copy
        ' is done.
        Dim destDr As ShzVR060KazeiFudosanData.T_ShzVR060KazeiFudosanRow = destDt.NewT_ShzVR060KazeiFudosanRow()
        Dim columnNameMap As Dictionary(Of String, String)

        ' The pairing follows the farming maps: matching names for most columns, crosswise D/E
        ' pairs in some groups, and String.Empty partners for G and some E names.
        columnNameMap = New Dictionary(Of String, String)
        With columnNameMap
            .Add("JimushoID", "JimushoID")
            .Add("NaibuID", "NaibuID")
            ' Groups 1 and 2 map A, B, C and F with identical names and have no D, E or G entries.
            .Add("FudosanKazei1A", "FudosanKazei1A")
            .Add("FudosanKazei1B", "FudosanKazei1B")
            .Add("FudosanKazei1C", "FudosanKazei1C")
            .Add("FudosanKazei1F", "FudosanKazei1F")

            .Add("FudosanKazei2A", "FudosanKazei2A")
            .Add("FudosanKazei2B", "FudosanKazei2B")
            .Add("FudosanKazei2C", "FudosanKazei2C")
            .Add("FudosanKazei2F", "FudosanKazei2F")

            ' The name column for group 3 is copied alongside its amounts, like Name12 further
            ' down.
            .Add("FudosanKazeiName3", "FudosanKazeiName3")
            .Add("FudosanKazei3A", "FudosanKazei3A")
            .Add("FudosanKazei3B", "FudosanKazei3B")
            .Add("FudosanKazei3C", "FudosanKazei3C")
            ' As in the farming maps, the D name pairs with the E name; group 4 and groups 12 to
            ' 14 use the same shift.
            .Add("FudosanKazei3D", "FudosanKazei3E")
            .Add("FudosanKazei3F", "FudosanKazei3F")

            .Add("FudosanKazei4A", "FudosanKazei4A")
            .Add("FudosanKazei4B", "FudosanKazei4B")
            .Add("FudosanKazei4C", "FudosanKazei4C")
            .Add("FudosanKazei4D", "FudosanKazei4E")
            .Add("FudosanKazei4F", "FudosanKazei4F")

            .Add("FudosanKazei5A", "FudosanKazei5A")
            .Add("FudosanKazei5B", "FudosanKazei5B")
            .Add("FudosanKazei5C", "FudosanKazei5C")
            .Add("FudosanKazei5F", "FudosanKazei5F")
            ' Groups 5, 7, 10 and 11 have a G entry with an empty partner; how CopyRowData handles
            ' the empty name decides what that column receives.
            .Add("FudosanKazei5G", String.Empty)

            ' Groups 6, 8 and 9 carry only A and B, and group 7 has no B entry.
            .Add("FudosanKazei6A", "FudosanKazei6A")
            .Add("FudosanKazei6B", "FudosanKazei6B")

            .Add("FudosanKazei7A", "FudosanKazei7A")
            .Add("FudosanKazei7C", "FudosanKazei7C")
            .Add("FudosanKazei7F", "FudosanKazei7F")
            .Add("FudosanKazei7G", String.Empty)

            .Add("FudosanKazei8A", "FudosanKazei8A")
            .Add("FudosanKazei8B", "FudosanKazei8B")

            .Add("FudosanKazei9A", "FudosanKazei9A")
            .Add("FudosanKazei9B", "FudosanKazei9B")

            .Add("FudosanKazei10A", "FudosanKazei10A")
            .Add("FudosanKazei10B", "FudosanKazei10B")
            .Add("FudosanKazei10C", "FudosanKazei10C")
            .Add("FudosanKazei10F", "FudosanKazei10F")
            .Add("FudosanKazei10G", String.Empty)

            .Add("FudosanKazei11A", "FudosanKazei11A")
            .Add("FudosanKazei11B", "FudosanKazei11B")
            .Add("FudosanKazei11C", "FudosanKazei11C")
            .Add("FudosanKazei11F", "FudosanKazei11F")
            .Add("FudosanKazei11G", String.Empty)

            .Add("FudosanKazeiName12", "FudosanKazeiName12")
            .Add("FudosanKazei12A", "FudosanKazei12A")
            .Add("FudosanKazei12B", "FudosanKazei12B")
            .Add("FudosanKazei12C", "FudosanKazei12C")
            .Add("FudosanKazei12D", "FudosanKazei12E")
            ' In groups 12 to 14, E is paired with String.Empty while D takes the E partner, which
            ' is the same layout as groups 9, 11 and 12 of the forward farming map.
            .Add("FudosanKazei12E", String.Empty)
            .Add("FudosanKazei12F", "FudosanKazei12F")
            .Add("FudosanKazei12G", String.Empty)

            .Add("FudosanKazei13A", "FudosanKazei13A")
            .Add("FudosanKazei13B", "FudosanKazei13B")
            .Add("FudosanKazei13C", "FudosanKazei13C")
            .Add("FudosanKazei13D", "FudosanKazei13E")
            .Add("FudosanKazei13E", String.Empty)
            .Add("FudosanKazei13F", "FudosanKazei13F")
            .Add("FudosanKazei13G", String.Empty)

            .Add("FudosanKazei14A", "FudosanKazei14A")
            .Add("FudosanKazei14B", "FudosanKazei14B")
            .Add("FudosanKazei14C", "FudosanKazei14C")
            .Add("FudosanKazei14D", "FudosanKazei14E")
            .Add("FudosanKazei14E", String.Empty)
            .Add("FudosanKazei14F", "FudosanKazei14F")
            .Add("FudosanKazei14G", String.Empty)

            ' Group 15 maps only its A column.
            .Add("FudosanKazei15A", "FudosanKazei15A")

        End With

        ' CopyRowData receives the map and the current user's ID, as in the farming conversions.
        CopyRowData(destDr, sourceDr, columnNameMap, usercontext.User.UserID)

        ' The same one-row replacement is used as in the farming methods. Only the first existing
        ' row is dropped, so extra rows, if any, would remain ahead of the new one.
        If 0 < destDt.Rows.Count Then
            destDt.Rows.RemoveAt(0)
        End If
        ' The row is appended only after it is completely filled.
        destDt.AddT_ShzVR060KazeiFudosanRow(destDr)
        ' After the commit, the table's single converted row has no pending change state.
        destDt.AcceptChanges()

    End Sub

End Class
