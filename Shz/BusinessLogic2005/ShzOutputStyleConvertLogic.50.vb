' Converts a single business-tax row between two table layouts that both live in the shared
' dataResultDs data set, with one private method for each direction. Each method reads row 0 of
' the source table and builds a destination-to-source column-name map. It hands the new row, the
' source row, the map and the caller's user ID to CopyRowData, then swaps the result in as the
' destination table's first row and accepts changes. The two maps mirror each other: the 10Per
' layout's E column on a line pairs with the VR060 layout's D column on that line. Columns with no
' counterpart are mapped to String.Empty instead of a source name.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005


Partial Public Class ShzOutputStyleConvertLogic
    Inherits BusinessLogicBase

    Private Sub SetVR060KazeiJigyoDataFrom10PerKazeiJigyo(ByVal usercontext As UserContextData)

        ' テーブルデータセットのデータセット取得
        Dim fromData As DataRow = dataResultDs.Shz10PerKazeiJigyo.
                                    T_Shz10PerKazeiJigyo(0)
        Dim toTable As ShzVR060KazeiJigyoData.T_ShzVR060KazeiJigyoDataTable =
                                                 dataResultDs.ShzVR060KazeiJigyo.
                                    T_ShzVR060KazeiJigyo
        ' Creating the row through the typed table gives it the VR060 schema. It stays detached,
        ' and outside toTable, until AddT_ShzVR060KazeiJigyoRow further down.
        Dim toData As ShzVR060KazeiJigyoData.T_ShzVR060KazeiJigyoRow =
                                                    toTable.NewT_ShzVR060KazeiJigyoRow

        ' Key is the destination column and value is the source column, as the comment below
        ' states. Dictionary.Add throws ArgumentException on a repeated key, so each destination
        ' column may be listed only once. Adding a line for a column that is already present fails
        ' at run time, not at compile time.
        Dim columMatchingList As New Dictionary(Of String, String)

        ' データのコピー
        ' コピー先:コピー元
        columMatchingList.Add("JimushoID", "JimushoID")
        columMatchingList.Add("NaibuID", "NaibuID")
        columMatchingList.Add("JigyoKazei1A", "JigyoKazei1A")
        columMatchingList.Add("JigyoKazei1B", "JigyoKazei1B")
        columMatchingList.Add("JigyoKazei1C", "JigyoKazei1C")
        columMatchingList.Add("JigyoKazei1D", "JigyoKazei1E")
        columMatchingList.Add("JigyoKazei1F", "JigyoKazei1F")
        columMatchingList.Add("JigyoKazei2A", "JigyoKazei2A")
        columMatchingList.Add("JigyoKazei3A", "JigyoKazei3A")
        columMatchingList.Add("JigyoKazei3B", "JigyoKazei3B")
        columMatchingList.Add("JigyoKazei3C", "JigyoKazei3C")
        columMatchingList.Add("JigyoKazei3D", "JigyoKazei3E")
        columMatchingList.Add("JigyoKazei3E", String.Empty)
        columMatchingList.Add("JigyoKazei3F", "JigyoKazei3F")
        ' G columns exist only on the VR060 side. In this direction every G key is given
        ' String.Empty, and the reverse method lists no G key at all.
        columMatchingList.Add("JigyoKazei3G", String.Empty)
        columMatchingList.Add("JigyoKazei4A", "JigyoKazei4A")
        columMatchingList.Add("JigyoKazei5A", "JigyoKazei5A")
        columMatchingList.Add("JigyoKazei6A", "JigyoKazei6A")
        columMatchingList.Add("JigyoKazei7A", "JigyoKazei7A")
        columMatchingList.Add("JigyoKazei8A", "JigyoKazei8A")
        columMatchingList.Add("JigyoKazei8B", "JigyoKazei8B")
        columMatchingList.Add("JigyoKazei8C", "JigyoKazei8C")
        columMatchingList.Add("JigyoKazei8F", "JigyoKazei8F")
        columMatchingList.Add("JigyoKazei8G", String.Empty)
        columMatchingList.Add("JigyoKazei9A", "JigyoKazei9A")
        columMatchingList.Add("JigyoKazei9B", "JigyoKazei9B")
        columMatchingList.Add("JigyoKazei9C", "JigyoKazei9C")
        columMatchingList.Add("JigyoKazei9F", "JigyoKazei9F")
        columMatchingList.Add("JigyoKazei9G", String.Empty)
        columMatchingList.Add("JigyoKazei10A", "JigyoKazei10A")
        columMatchingList.Add("JigyoKazei10C", "JigyoKazei10C")
        columMatchingList.Add("JigyoKazei10F", "JigyoKazei10F")
        columMatchingList.Add("JigyoKazei10G", String.Empty)
        columMatchingList.Add("JigyoKazei11A", "JigyoKazei11A")
        columMatchingList.Add("JigyoKazei11B", "JigyoKazei11B")
        columMatchingList.Add("JigyoKazei11C", "JigyoKazei11C")
        columMatchingList.Add("JigyoKazei11F", "JigyoKazei11F")
        columMatchingList.Add("JigyoKazei11G", String.Empty)
        columMatchingList.Add("JigyoKazei12A", "JigyoKazei12A")
        columMatchingList.Add("JigyoKazei12B", "JigyoKazei12B")
        columMatchingList.Add("JigyoKazei12C", "JigyoKazei12C")
        columMatchingList.Add("JigyoKazei12D", "JigyoKazei12E")
        columMatchingList.Add("JigyoKazei12E", String.Empty)
        columMatchingList.Add("JigyoKazei12F", "JigyoKazei12F")
        columMatchingList.Add("JigyoKazei12G", String.Empty)
        columMatchingList.Add("JigyoKazei13A", "JigyoKazei13A")
        columMatchingList.Add("JigyoKazei13B", "JigyoKazei13B")
        columMatchingList.Add("JigyoKazei13C", "JigyoKazei13C")
        columMatchingList.Add("JigyoKazei13D", "JigyoKazei13E")
        columMatchingList.Add("JigyoKazei13E", String.Empty)
        columMatchingList.Add("JigyoKazei13F", "JigyoKazei13F")
        columMatchingList.Add("JigyoKazei13G", String.Empty)
        columMatchingList.Add("JigyoKazei14A", "JigyoKazei14A")
        columMatchingList.Add("JigyoKazei14B", "JigyoKazei14B")
        columMatchingList.Add("JigyoKazei14C", "JigyoKazei14C")
        columMatchingList.Add("JigyoKazei14D", "JigyoKazei14E")
        columMatchingList.Add("JigyoKazei14E", String.Empty)
        columMatchingList.Add("JigyoKazei14F", "JigyoKazei14F")
        columMatchingList.Add("JigyoKazei14G", String.Empty)
        columMatchingList.Add("JigyoKazei15A", "JigyoKazei15A")
        columMatchingList.Add("JigyoKazei15B", "JigyoKazei15B")
        columMatchingList.Add("JigyoKazei16A", "JigyoKazei16A")
        columMatchingList.Add("JigyoKazei16C", "JigyoKazei16C")
        columMatchingList.Add("JigyoKazei16F", "JigyoKazei16F")
        columMatchingList.Add("JigyoKazei16G", String.Empty)
        columMatchingList.Add("JigyoKazei17A", "JigyoKazei17A")
        columMatchingList.Add("JigyoKazei17C", "JigyoKazei17C")
        columMatchingList.Add("JigyoKazei17D", "JigyoKazei17E")
        columMatchingList.Add("JigyoKazei17E", String.Empty)
        columMatchingList.Add("JigyoKazei17F", "JigyoKazei17F")
        columMatchingList.Add("JigyoKazei17G", String.Empty)
        columMatchingList.Add("JigyoKazei18A", "JigyoKazei18A")
        columMatchingList.Add("JigyoKazei18B", "JigyoKazei18B")
        columMatchingList.Add("JigyoKazei19A", "JigyoKazei19A")
        columMatchingList.Add("JigyoKazei19B", "JigyoKazei19B")
        columMatchingList.Add("JigyoKazei19C", "JigyoKazei19C")
        columMatchingList.Add("JigyoKazei19D", "JigyoKazei19E")
        columMatchingList.Add("JigyoKazei19E", String.Empty)
        columMatchingList.Add("JigyoKazei19F", "JigyoKazei19F")
        columMatchingList.Add("JigyoKazei19G", String.Empty)
        columMatchingList.Add("JigyoKazei20A", "JigyoKazei20A")
        columMatchingList.Add("JigyoKazei20B", "JigyoKazei20B")
        columMatchingList.Add("JigyoKazei20C", "JigyoKazei20C")
        columMatchingList.Add("JigyoKazei20F", "JigyoKazei20F")
        columMatchingList.Add("JigyoKazei20G", String.Empty)
        columMatchingList.Add("JigyoKazei21A", "JigyoKazei21A")
        columMatchingList.Add("JigyoKazei21B", "JigyoKazei21B")
        columMatchingList.Add("JigyoKazei21C", "JigyoKazei21C")
        columMatchingList.Add("JigyoKazei21F", "JigyoKazei21F")
        columMatchingList.Add("JigyoKazei21G", String.Empty)
        columMatchingList.Add("JigyoKazei22A", "JigyoKazei22A")
        columMatchingList.Add("JigyoKazei22B", "JigyoKazei22B")
        columMatchingList.Add("JigyoKazei23A", "JigyoKazei23A")
        columMatchingList.Add("JigyoKazei23B", "JigyoKazei23B")
        columMatchingList.Add("JigyoKazei23C", "JigyoKazei23C")
        columMatchingList.Add("JigyoKazei23F", "JigyoKazei23F")
        columMatchingList.Add("JigyoKazei23G", String.Empty)
        columMatchingList.Add("JigyoKazei24A", "JigyoKazei24A")
        columMatchingList.Add("JigyoKazei24B", "JigyoKazei24B")
        columMatchingList.Add("JigyoKazeiName25", "JigyoKazeiName25")
        columMatchingList.Add("JigyoKazei25A", "JigyoKazei25A")
        columMatchingList.Add("JigyoKazei25B", "JigyoKazei25B")
        columMatchingList.Add("JigyoKazei25C", "JigyoKazei25C")
        columMatchingList.Add("JigyoKazei25D", "JigyoKazei25E")
        columMatchingList.Add("JigyoKazei25E", String.Empty)
        columMatchingList.Add("JigyoKazei25F", "JigyoKazei25F")
        columMatchingList.Add("JigyoKazei25G", String.Empty)
        columMatchingList.Add("JigyoKazeiName26", "JigyoKazeiName26")
        columMatchingList.Add("JigyoKazei26A", "JigyoKazei26A")
        columMatchingList.Add("JigyoKazei26B", "JigyoKazei26B")
        columMatchingList.Add("JigyoKazei26C", "JigyoKazei26C")
        columMatchingList.Add("JigyoKazei26D", "JigyoKazei26E")
        columMatchingList.Add("JigyoKazei26E", String.Empty)
        columMatchingList.Add("JigyoKazei26F", "JigyoKazei26F")
        columMatchingList.Add("JigyoKazei26G", String.Empty)
        columMatchingList.Add("JigyoKazeiName27", "JigyoKazeiName27")
        columMatchingList.Add("JigyoKazei27A", "JigyoKazei27A")
        columMatchingList.Add("JigyoKazei27B", "JigyoKazei27B")
        columMatchingList.Add("JigyoKazei27C", "JigyoKazei27C")
        columMatchingList.Add("JigyoKazei27D", "JigyoKazei27E")
        columMatchingList.Add("JigyoKazei27E", String.Empty)
        columMatchingList.Add("JigyoKazei27F", "JigyoKazei27F")
        columMatchingList.Add("JigyoKazei27G", String.Empty)
        columMatchingList.Add("JigyoKazeiName28", "JigyoKazeiName28")
        columMatchingList.Add("JigyoKazei28A", "JigyoKazei28A")
        columMatchingList.Add("JigyoKazei28B", "JigyoKazei28B")
        columMatchingList.Add("JigyoKazei28C", "JigyoKazei28C")
        columMatchingList.Add("JigyoKazei28D", "JigyoKazei28E")
        columMatchingList.Add("JigyoKazei28E", String.Empty)
        columMatchingList.Add("JigyoKazei28F", "JigyoKazei28F")
        columMatchingList.Add("JigyoKazei28G", String.Empty)
        columMatchingList.Add("JigyoKazeiName29", "JigyoKazeiName29")
        columMatchingList.Add("JigyoKazei29A", "JigyoKazei29A")
        columMatchingList.Add("JigyoKazei29B", "JigyoKazei29B")
        columMatchingList.Add("JigyoKazei29C", "JigyoKazei29C")
        columMatchingList.Add("JigyoKazei29D", "JigyoKazei29E")
        columMatchingList.Add("JigyoKazei29E", String.Empty)
        columMatchingList.Add("JigyoKazei29F", "JigyoKazei29F")
        columMatchingList.Add("JigyoKazei29G", String.Empty)
        columMatchingList.Add("JigyoKazeiName30", "JigyoKazeiName30")
        columMatchingList.Add("JigyoKazei30A", "JigyoKazei30A")
        columMatchingList.Add("JigyoKazei30B", "JigyoKazei30B")
        columMatchingList.Add("JigyoKazei30C", "JigyoKazei30C")
        columMatchingList.Add("JigyoKazei30D", "JigyoKazei30E")
        columMatchingList.Add("JigyoKazei30E", String.Empty)
        columMatchingList.Add("JigyoKazei30F", "JigyoKazei30F")
        columMatchingList.Add("JigyoKazei30G", String.Empty)
        columMatchingList.Add("JigyoKazei31A", "JigyoKazei31A")
        columMatchingList.Add("JigyoKazei31B", "JigyoKazei31B")
        columMatchingList.Add("JigyoKazei31C", "JigyoKazei31C")
        columMatchingList.Add("JigyoKazei31D", "JigyoKazei31E")
        columMatchingList.Add("JigyoKazei31E", String.Empty)
        columMatchingList.Add("JigyoKazei31F", "JigyoKazei31F")
        columMatchingList.Add("JigyoKazei31G", String.Empty)
        columMatchingList.Add("JigyoKazei32A", "JigyoKazei32A")
        columMatchingList.Add("JigyoKazei32B", "JigyoKazei32B")
        columMatchingList.Add("JigyoKazei32C", "JigyoKazei32C")
        columMatchingList.Add("JigyoKazei32D", "JigyoKazei32E")
        columMatchingList.Add("JigyoKazei32E", String.Empty)
        columMatchingList.Add("JigyoKazei32F", "JigyoKazei32F")
        columMatchingList.Add("JigyoKazei32G", String.Empty)
        columMatchingList.Add("JigyoKazei33A", "JigyoKazei33A")
        columMatchingList.Add("JigyoKazei34A", "JigyoKazei34A")
        columMatchingList.Add("JigyoKazei34C", "JigyoKazei34C")
        columMatchingList.Add("JigyoKazei34D", "JigyoKazei34E")
        columMatchingList.Add("JigyoKazei34E", String.Empty)
        columMatchingList.Add("JigyoKazei34F", "JigyoKazei34F")
        columMatchingList.Add("JigyoKazei34G", String.Empty)

        ' Column values are assembled on the detached toData row by CopyRowData, using the map and
        ' the current user's ID. Because this runs before the old row is removed, an exception
        ' here leaves the VR060 table unchanged.
        CopyRowData(toData, fromData, columMatchingList, usercontext.User.UserID)

        ' Only the row at index 0 is removed, which assumes the table holds at most one row. With
        ' two or more rows, the later ones remain and the new row is appended after them.
        If 0 < toTable.Rows.Count Then
            toTable.Rows.RemoveAt(0)
        End If
        ' The new row is added only after the old one is removed, so a table that held one row
        ' ends up holding exactly the converted row.
        toTable.AddT_ShzVR060KazeiJigyoRow(toData)

        ' AcceptChanges marks the added row as Unchanged, so the table carries no pending
        ' additions. A later change-tracking update would therefore not see this row as newly
        ' inserted.
        toTable.AcceptChanges()

    End Sub

    ''' <summary>
    ''' Rebuilds the 10Per business-tax table from the VR060 table's first row, mirroring
    ''' SetVR060KazeiJigyoDataFrom10PerKazeiJigyo. On shifted lines the VR060 D column pairs with
    ''' the 10Per E column. A 10Per value in JigyoKazei12E is paired with VR060 JigyoKazei12D going
    ''' one way and back into JigyoKazei12E coming this way.
    ''' </summary>
    Private Sub Set10PerKazeiJigyoDataFromVR060KazeiJigyo(ByVal usercontext As UserContextData)

        ' テーブルデータセットのデータセット取得
        Dim fromData As DataRow = dataResultDs.ShzVR060KazeiJigyo.
                                    T_ShzVR060KazeiJigyo(0)
        Dim toTable As Shz10PerKazeiJigyoData.T_Shz10PerKazeiJigyoDataTable =
                                                 dataResultDs.Shz10PerKazeiJigyo.
                                    T_Shz10PerKazeiJigyo
        Dim toData As Shz10PerKazeiJigyoData.T_Shz10PerKazeiJigyoRow =
                                                    toTable.NewT_Shz10PerKazeiJigyoRow

        ' Same convention as the forward map: the key is the 10Per destination column and the
        ' value is the VR060 source column. Each key may be added only once.
        Dim columMatchingList As New Dictionary(Of String, String)

        ' データのコピー
        ' コピー先:コピー元
        columMatchingList.Add("JimushoID", "JimushoID")
        columMatchingList.Add("NaibuID", "NaibuID")
        columMatchingList.Add("JigyoKazei1A", "JigyoKazei1A")
        columMatchingList.Add("JigyoKazei1B", "JigyoKazei1B")
        columMatchingList.Add("JigyoKazei1C", "JigyoKazei1C")
        columMatchingList.Add("JigyoKazei1D", String.Empty)
        columMatchingList.Add("JigyoKazei1E", "JigyoKazei1D")
        columMatchingList.Add("JigyoKazei1F", "JigyoKazei1F")
        columMatchingList.Add("JigyoKazei2A", "JigyoKazei2A")
        columMatchingList.Add("JigyoKazei3A", "JigyoKazei3A")
        columMatchingList.Add("JigyoKazei3B", "JigyoKazei3B")
        columMatchingList.Add("JigyoKazei3C", "JigyoKazei3C")
        columMatchingList.Add("JigyoKazei3D", String.Empty)
        columMatchingList.Add("JigyoKazei3E", "JigyoKazei3D")
        columMatchingList.Add("JigyoKazei3F", "JigyoKazei3F")
        columMatchingList.Add("JigyoKazei4A", "JigyoKazei4A")
        columMatchingList.Add("JigyoKazei5A", "JigyoKazei5A")
        columMatchingList.Add("JigyoKazei6A", "JigyoKazei6A")
        columMatchingList.Add("JigyoKazei7A", "JigyoKazei7A")
        columMatchingList.Add("JigyoKazei8A", "JigyoKazei8A")
        columMatchingList.Add("JigyoKazei8B", "JigyoKazei8B")
        columMatchingList.Add("JigyoKazei8C", "JigyoKazei8C")
        columMatchingList.Add("JigyoKazei8D", String.Empty)
        columMatchingList.Add("JigyoKazei8E", String.Empty)
        columMatchingList.Add("JigyoKazei8F", "JigyoKazei8F")
        ' No G key appears anywhere in this direction, so VR060 G columns have no destination in
        ' the 10Per layout.
        columMatchingList.Add("JigyoKazei9A", "JigyoKazei9A")
        columMatchingList.Add("JigyoKazei9B", "JigyoKazei9B")
        columMatchingList.Add("JigyoKazei9C", "JigyoKazei9C")
        columMatchingList.Add("JigyoKazei9D", String.Empty)
        columMatchingList.Add("JigyoKazei9E", String.Empty)
        columMatchingList.Add("JigyoKazei9F", "JigyoKazei9F")
        columMatchingList.Add("JigyoKazei10A", "JigyoKazei10A")
        columMatchingList.Add("JigyoKazei10C", "JigyoKazei10C")
        columMatchingList.Add("JigyoKazei10D", String.Empty)
        columMatchingList.Add("JigyoKazei10E", String.Empty)
        columMatchingList.Add("JigyoKazei10F", "JigyoKazei10F")
        columMatchingList.Add("JigyoKazei11A", "JigyoKazei11A")
        columMatchingList.Add("JigyoKazei11B", "JigyoKazei11B")
        columMatchingList.Add("JigyoKazei11C", "JigyoKazei11C")
        columMatchingList.Add("JigyoKazei11D", String.Empty)
        columMatchingList.Add("JigyoKazei11E", String.Empty)
        columMatchingList.Add("JigyoKazei11F", "JigyoKazei11F")
        columMatchingList.Add("JigyoKazei12A", "JigyoKazei12A")
        columMatchingList.Add("JigyoKazei12B", "JigyoKazei12B")
        columMatchingList.Add("JigyoKazei12C", "JigyoKazei12C")
        columMatchingList.Add("JigyoKazei12D", String.Empty)
        columMatchingList.Add("JigyoKazei12E", "JigyoKazei12D")
        columMatchingList.Add("JigyoKazei12F", "JigyoKazei12F")
        columMatchingList.Add("JigyoKazei13A", "JigyoKazei13A")
        columMatchingList.Add("JigyoKazei13B", "JigyoKazei13B")
        columMatchingList.Add("JigyoKazei13C", "JigyoKazei13C")
        columMatchingList.Add("JigyoKazei13D", String.Empty)
        columMatchingList.Add("JigyoKazei13E", "JigyoKazei13D")
        columMatchingList.Add("JigyoKazei13F", "JigyoKazei13F")
        columMatchingList.Add("JigyoKazei14A", "JigyoKazei14A")
        columMatchingList.Add("JigyoKazei14B", "JigyoKazei14B")
        columMatchingList.Add("JigyoKazei14C", "JigyoKazei14C")
        columMatchingList.Add("JigyoKazei14D", String.Empty)
        columMatchingList.Add("JigyoKazei14E", "JigyoKazei14D")
        columMatchingList.Add("JigyoKazei14F", "JigyoKazei14F")
        columMatchingList.Add("JigyoKazei15A", "JigyoKazei15A")
        columMatchingList.Add("JigyoKazei15B", "JigyoKazei15B")
        columMatchingList.Add("JigyoKazei16A", "JigyoKazei16A")
        columMatchingList.Add("JigyoKazei16C", "JigyoKazei16C")
        columMatchingList.Add("JigyoKazei16D", String.Empty)
        columMatchingList.Add("JigyoKazei16E", String.Empty)
        columMatchingList.Add("JigyoKazei16F", "JigyoKazei16F")
        columMatchingList.Add("JigyoKazei17A", "JigyoKazei17A")
        columMatchingList.Add("JigyoKazei17C", "JigyoKazei17C")
        columMatchingList.Add("JigyoKazei17D", String.Empty)
        columMatchingList.Add("JigyoKazei17E", "JigyoKazei17D")
        columMatchingList.Add("JigyoKazei17F", "JigyoKazei17F")
        columMatchingList.Add("JigyoKazei18A", "JigyoKazei18A")
        columMatchingList.Add("JigyoKazei18B", "JigyoKazei18B")
        columMatchingList.Add("JigyoKazei19A", "JigyoKazei19A")
        columMatchingList.Add("JigyoKazei19B", "JigyoKazei19B")
        columMatchingList.Add("JigyoKazei19C", "JigyoKazei19C")
        columMatchingList.Add("JigyoKazei19D", String.Empty)
        columMatchingList.Add("JigyoKazei19E", "JigyoKazei19D")
        columMatchingList.Add("JigyoKazei19F", "JigyoKazei19F")
        columMatchingList.Add("JigyoKazei20A", "JigyoKazei20A")
        columMatchingList.Add("JigyoKazei20B", "JigyoKazei20B")
        columMatchingList.Add("JigyoKazei20C", "JigyoKazei20C")
        columMatchingList.Add("JigyoKazei20D", String.Empty)
        columMatchingList.Add("JigyoKazei20E", String.Empty)
        columMatchingList.Add("JigyoKazei20F", "JigyoKazei20F")
        columMatchingList.Add("JigyoKazei21A", "JigyoKazei21A")
        columMatchingList.Add("JigyoKazei21B", "JigyoKazei21B")
        columMatchingList.Add("JigyoKazei21C", "JigyoKazei21C")
        columMatchingList.Add("JigyoKazei21D", String.Empty)
        columMatchingList.Add("JigyoKazei21E", String.Empty)
        columMatchingList.Add("JigyoKazei21F", "JigyoKazei21F")
        columMatchingList.Add("JigyoKazei22A", "JigyoKazei22A")
        columMatchingList.Add("JigyoKazei22B", "JigyoKazei22B")
        columMatchingList.Add("JigyoKazei23A", "JigyoKazei23A")
        columMatchingList.Add("JigyoKazei23B", "JigyoKazei23B")
        columMatchingList.Add("JigyoKazei23C", "JigyoKazei23C")
        columMatchingList.Add("JigyoKazei23D", String.Empty)
        columMatchingList.Add("JigyoKazei23E", String.Empty)
        columMatchingList.Add("JigyoKazei23F", "JigyoKazei23F")
        columMatchingList.Add("JigyoKazei24A", "JigyoKazei24A")
        columMatchingList.Add("JigyoKazei24B", "JigyoKazei24B")
        columMatchingList.Add("JigyoKazeiName25", "JigyoKazeiName25")
        columMatchingList.Add("JigyoKazei25A", "JigyoKazei25A")
        columMatchingList.Add("JigyoKazei25B", "JigyoKazei25B")
        columMatchingList.Add("JigyoKazei25C", "JigyoKazei25C")
        columMatchingList.Add("JigyoKazei25D", String.Empty)
        columMatchingList.Add("JigyoKazei25E", "JigyoKazei25D")
        columMatchingList.Add("JigyoKazei25F", "JigyoKazei25F")
        columMatchingList.Add("JigyoKazeiName26", "JigyoKazeiName26")
        columMatchingList.Add("JigyoKazei26A", "JigyoKazei26A")
        columMatchingList.Add("JigyoKazei26B", "JigyoKazei26B")
        columMatchingList.Add("JigyoKazei26C", "JigyoKazei26C")
        columMatchingList.Add("JigyoKazei26D", String.Empty)
        columMatchingList.Add("JigyoKazei26E", "JigyoKazei26D")
        columMatchingList.Add("JigyoKazei26F", "JigyoKazei26F")
        columMatchingList.Add("JigyoKazeiName27", "JigyoKazeiName27")
        columMatchingList.Add("JigyoKazei27A", "JigyoKazei27A")
        columMatchingList.Add("JigyoKazei27B", "JigyoKazei27B")
        columMatchingList.Add("JigyoKazei27C", "JigyoKazei27C")
        columMatchingList.Add("JigyoKazei27D", String.Empty)
        columMatchingList.Add("JigyoKazei27E", "JigyoKazei27D")
        columMatchingList.Add("JigyoKazei27F", "JigyoKazei27F")
        columMatchingList.Add("JigyoKazeiName28", "JigyoKazeiName28")
        columMatchingList.Add("JigyoKazei28A", "JigyoKazei28A")
        columMatchingList.Add("JigyoKazei28B", "JigyoKazei28B")
        columMatchingList.Add("JigyoKazei28C", "JigyoKazei28C")
        columMatchingList.Add("JigyoKazei28D", String.Empty)
        columMatchingList.Add("JigyoKazei28E", "JigyoKazei28D")
        columMatchingList.Add("JigyoKazei28F", "JigyoKazei28F")
        columMatchingList.Add("JigyoKazeiName29", "JigyoKazeiName29")
        columMatchingList.Add("JigyoKazei29A", "JigyoKazei29A")
        columMatchingList.Add("JigyoKazei29B", "JigyoKazei29B")
        columMatchingList.Add("JigyoKazei29C", "JigyoKazei29C")
        columMatchingList.Add("JigyoKazei29D", String.Empty)
        columMatchingList.Add("JigyoKazei29E", "JigyoKazei29D")
        columMatchingList.Add("JigyoKazei29F", "JigyoKazei29F")
        columMatchingList.Add("JigyoKazeiName30", "JigyoKazeiName30")
        columMatchingList.Add("JigyoKazei30A", "JigyoKazei30A")
        columMatchingList.Add("JigyoKazei30B", "JigyoKazei30B")
        columMatchingList.Add("JigyoKazei30C", "JigyoKazei30C")
        columMatchingList.Add("JigyoKazei30D", String.Empty)
        columMatchingList.Add("JigyoKazei30E", "JigyoKazei30D")
        columMatchingList.Add("JigyoKazei30F", "JigyoKazei30F")
        columMatchingList.Add("JigyoKazei31A", "JigyoKazei31A")
        columMatchingList.Add("JigyoKazei31B", "JigyoKazei31B")
        columMatchingList.Add("JigyoKazei31C", "JigyoKazei31C")
        columMatchingList.Add("JigyoKazei31D", String.Empty)
        columMatchingList.Add("JigyoKazei31E", "JigyoKazei31D")
        columMatchingList.Add("JigyoKazei31F", "JigyoKazei31F")
        columMatchingList.Add("JigyoKazei32A", "JigyoKazei32A")
        columMatchingList.Add("JigyoKazei32B", "JigyoKazei32B")
        columMatchingList.Add("JigyoKazei32C", "JigyoKazei32C")
        columMatchingList.Add("JigyoKazei32D", String.Empty)
        columMatchingList.Add("JigyoKazei32E", "JigyoKazei32D")
        columMatchingList.Add("JigyoKazei32F", "JigyoKazei32F")
        columMatchingList.Add("JigyoKazei33A", "JigyoKazei33A")
        columMatchingList.Add("JigyoKazei34A", "JigyoKazei34A")
        columMatchingList.Add("JigyoKazei34C", "JigyoKazei34C")
        columMatchingList.Add("JigyoKazei34D", String.Empty)
        ' Last shifted entry: 34E takes VR060 34D, completing the mirror of the forward map's
        ' 34D-from-34E pairing.
        columMatchingList.Add("JigyoKazei34E", "JigyoKazei34D")
        columMatchingList.Add("JigyoKazei34F", "JigyoKazei34F")

        ' The row is assembled before the existing 10Per row is removed. A failure inside
        ' CopyRowData therefore leaves the current 10Per data in place.
        CopyRowData(toData, fromData, columMatchingList, usercontext.User.UserID)

        ' Only index 0 is removed. Any rows past the first remain ahead of the newly added one.
        If 0 < toTable.Rows.Count Then
            toTable.Rows.RemoveAt(0)
        End If
        ' After the remove-then-add sequence, a table that held one row ends up holding only the
        ' converted row.
        toTable.AddT_Shz10PerKazeiJigyoRow(toData)

        ' The added row is committed as Unchanged, so the 10Per table reports no pending changes
        ' after the conversion.
        toTable.AcceptChanges()

    End Sub
End Class
