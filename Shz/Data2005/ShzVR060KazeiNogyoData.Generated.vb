Option Strict Off
Option Explicit On

'''<summary>
'''ShzVR060KazeiNogyoData の型付きデータセットのうち、他の部分にないメンバー（型付きデータセット生成の形）。
'''</summary>
Partial Public Class ShzVR060KazeiNogyoData
    ''' <summary>
    ''' Handlers for this table's typed row-change notifications must match this signature. The
    ''' sender is whatever raised the notification. The second argument carries the affected
    ''' T_ShzVR060KazeiNogyoRow together with the DataRowAction that happened to it. Any Sub taking
    ''' exactly these two parameters can be attached through AddressOf, and the argument class at
    ''' the bottom of the file carries the row and action.
    ''' </summary>
    Public Delegate Sub T_ShzVR060KazeiNogyoRowChangeEventHandler(ByVal sender As Object, ByVal e As T_ShzVR060KazeiNogyoRowChangeEvent)
    
    Partial Public Class T_ShzVR060KazeiNogyoDataTable
        ''' <summary>
        ''' Each column accessor returns the DataColumn object held in its field. That is a
        ''' reference to the table's own schema object, not a copy or a name. The row methods below
        ''' pass these objects to IsNull and to the row indexer, which reach the cell without a
        ''' string lookup. A misspelt property fails at compile time, where a misspelt column name
        ''' string would only fail when run.
        ''' </summary>
        Public ReadOnly Property NogyoKazei3DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei3D
            End Get
        End Property
        
        ''' <summary>
        ''' The same object comes back on every call. The result can therefore be compared with Is
        ''' against a column taken from elsewhere, or used as a dictionary key, to recognise this
        ''' column without comparing names.
        ''' </summary>
        Public ReadOnly Property NogyoKazei3FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei3F
            End Get
        End Property
        
        ''' <summary>
        ''' The Misei columns exposed here are C, D and F. The getter holds no logic, so if the
        ''' backing field has not been set it simply returns Nothing. Nothing fails at this point;
        ''' the error appears only when that Nothing reaches a row indexer or IsNull.
        ''' </summary>
        Public ReadOnly Property NogyoKazeiMiseiCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazeiMiseiC
            End Get
        End Property
        
        ''' <summary>
        ''' Changing a setting on the returned column, such as AllowDBNull, DefaultValue or
        ''' ReadOnly, changes the schema shared by every row of the table. That is because it is the
        ''' table's own column object, not a private copy.
        ''' </summary>
        Public ReadOnly Property NogyoKazeiMiseiDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazeiMiseiD
            End Get
        End Property
        
        ''' <summary>
        ''' There is no setter, so callers cannot change which DataColumn the property points at.
        ''' Adding, removing or replacing columns has to go through the table's Columns collection,
        ''' and this accessor keeps returning whatever its field refers to.
        ''' </summary>
        Public ReadOnly Property NogyoKazeiMiseiFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazeiMiseiF
            End Get
        End Property
        
        ''' <summary>
        ''' Columns of the 4 group are exposed with suffixes A, B, C, D and F. The row class below
        ''' has SetNull helpers for the A to D cells, which reach these columns through the same
        ''' table properties.
        ''' </summary>
        Public ReadOnly Property NogyoKazei4AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei4A
            End Get
        End Property
        
        ''' <summary>
        ''' To read the value a cell had before the current edits, pass this column with
        ''' DataRowVersion.Original to the row's indexer. The column object picks the cell and the
        ''' version picks which copy is returned. For a row in the Added state there is no original
        ''' version, and the read throws VersionNotFoundException.
        ''' </summary>
        Public ReadOnly Property NogyoKazei4BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei4B
            End Get
        End Property
        
        ''' <summary>
        ''' The column's Ordinal gives its position in the table's Columns collection. Code that
        ''' walks cells by position can get this cell's index from the property instead of counting
        ''' columns by hand.
        ''' </summary>
        Public ReadOnly Property NogyoKazei4CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei4C
            End Get
        End Property
        
        ''' <summary>
        ''' DataType on the returned column tells which .NET type the cells hold. Checking it before
        ''' converting a cell value avoids guessing the type from the column name.
        ''' </summary>
        Public ReadOnly Property NogyoKazei4DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei4D
            End Get
        End Property
        
        ''' <summary>
        ''' When building a filter string for DataTable.Select or a DataView, taking ColumnName from
        ''' this property keeps the text in step with the schema instead of repeating the name as a
        ''' literal.
        ''' </summary>
        Public ReadOnly Property NogyoKazei4FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei4F
            End Get
        End Property
        
        ''' <summary>
        ''' 5A, 6A and 7A each stand alone in their group. The row class has IsNull and SetNull
        ''' helpers for 5A and 6A and a SetNull helper for 7A, and each reaches its column through
        ''' these accessors.
        ''' </summary>
        Public ReadOnly Property NogyoKazei5AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei5A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei6AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei6A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei7AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei7A
            End Get
        End Property
        
        ''' <summary>
        ''' The 8 group is exposed with suffixes A, B, C, F and G. The row class below has IsNull
        ''' tests for 8A and 8B and SetNull helpers for 8A to 8C.
        ''' </summary>
        Public ReadOnly Property NogyoKazei8AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei8A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei8BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei8B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei8CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei8C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei8FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei8F
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei8GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei8G
            End Get
        End Property
        
        ''' <summary>
        ''' The 9 group runs through all seven suffixes A to G, as do 11, 12 and 27 to 31. Group 10
        ''' has A, B, C, F and G, leaving out D and E.
        ''' </summary>
        Public ReadOnly Property NogyoKazei9AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei9A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei9BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei9B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei9CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei9C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei9DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei9D
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei9EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei9E
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei9FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei9F
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei9GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei9G
            End Get
        End Property
        
        ''' <summary>
        ''' A DataColumn given an Expression computes its cells from other columns and is read-only.
        ''' If this column ever carries one, the row's SetNull helper for it throws
        ''' ReadOnlyException instead of clearing the cell.
        ''' </summary>
        Public ReadOnly Property NogyoKazei10AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei10A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei10BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei10B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei10CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei10C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei10FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei10F
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei10GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei10G
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei11AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei11A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei11BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei11B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei11CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei11C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei11DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei11D
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei11EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei11E
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei11FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei11F
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei11GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei11G
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei12AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei12A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei12BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei12B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei12CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei12C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei12DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei12D
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei12EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei12E
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei12FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei12F
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei12GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei12G
            End Get
        End Property
        
        ''' <summary>
        ''' Groups 13 to 16 and group 18 are each exposed with suffixes A, C, F and G.
        ''' </summary>
        Public ReadOnly Property NogyoKazei13AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei13A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei13CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei13C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei13FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei13F
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei13GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei13G
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei14AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei14A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei14CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei14C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei14FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei14F
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei14GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei14G
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei15AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei15A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei15CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei15C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei15FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei15F
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei15GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei15G
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei16AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei16A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei16CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei16C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei16FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei16F
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei16GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei16G
            End Get
        End Property
        
        ''' <summary>
        ''' Group 17 has the same suffix set as groups 8, 10, 21, 22, 24 and 25: A, B, C, F and G.
        ''' </summary>
        Public ReadOnly Property NogyoKazei17AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei17A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei17BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei17B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei17CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei17C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei17FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei17F
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei17GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei17G
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei18AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei18A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei18CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei18C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei18FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei18F
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei18GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei18G
            End Get
        End Property
        
        ''' <summary>
        ''' Groups 19, 20, 23 and 26 are each exposed with suffixes A and B.
        ''' </summary>
        Public ReadOnly Property NogyoKazei19AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei19A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei19BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei19B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei20AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei20A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei20BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei20B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei21AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei21A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei21BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei21B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei21CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei21C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei21FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei21F
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei21GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei21G
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei22AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei22A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei22BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei22B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei22CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei22C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei22FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei22F
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei22GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei22G
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei23AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei23A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei23BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei23B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei24AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei24A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei24BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei24B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei24CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei24C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei24FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei24F
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei24GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei24G
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei25AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei25A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei25BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei25B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei25CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei25C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei25FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei25F
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei25GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei25G
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei26AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei26A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei26BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei26B
            End Get
        End Property
        
        ''' <summary>
        ''' NogyoKazeiName27, NogyoKazeiName28 and NogyoKazeiName29 each sit just before the A to G
        ''' columns of the same number. They are returned in exactly the same way as the other
        ''' columns.
        ''' </summary>
        Public ReadOnly Property NogyoKazeiName27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazeiName27
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei27AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei27A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei27BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei27B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei27CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei27C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei27DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei27D
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei27EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei27E
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei27FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei27F
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei27GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei27G
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazeiName28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazeiName28
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei28AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei28A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei28BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei28B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei28CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei28C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei28DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei28D
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei28EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei28E
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei28FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei28F
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei28GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei28G
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazeiName29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazeiName29
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei29AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei29A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei29BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei29B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei29CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei29C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei29DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei29D
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei29EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei29E
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei29FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei29F
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei29GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei29G
            End Get
        End Property
        
        ''' <summary>
        ''' Groups 30 and 31 have suffixes A to G, like groups 27 to 29. The row class has SetNull
        ''' helpers for 30A to 30D and for 31A to 31E.
        ''' </summary>
        Public ReadOnly Property NogyoKazei30AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei30A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei30BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei30B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei30CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei30C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei30DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei30D
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei30EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei30E
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei30FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei30F
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei30GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei30G
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei31AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei31A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei31BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei31B
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei31CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei31C
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei31DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei31D
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei31EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei31E
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei31FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei31F
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei31GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei31G
            End Get
        End Property
        
        ''' <summary>
        ''' 32A to 36A are single-column groups. The row class has both IsNull tests and SetNull
        ''' helpers for 32A to 34A, and SetNull helpers for 35A and 36A.
        ''' </summary>
        Public ReadOnly Property NogyoKazei32AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei32A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei33AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei33A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei34AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei34A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei35AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei35A
            End Get
        End Property
        
        Public ReadOnly Property NogyoKazei36AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNogyoKazei36A
            End Get
        End Property
        
        ''' <summary>
        ''' RowVersion, LastUpdateUserID and LastUpdateTime close the column list and are returned
        ''' like the data columns. RowVersion is an ordinary DataColumn. It is unrelated to the
        ''' DataRowVersion enumeration used with the row indexer to choose between Original and
        ''' Current cell values.
        ''' </summary>
        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property
        
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property
        
        Public ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property
        
        ''' <summary>
        ''' Count reports Rows.Count, which still includes rows marked Deleted until AcceptChanges
        ''' removes them. With three Unchanged rows, deleting one leaves Count at 3, and only after
        ''' AcceptChanges does it drop to 2. An empty table gives 0.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' As the Default property, this lets callers write table(i) and get a typed row back. The
        ''' index is zero-based, so valid values run from 0 to Count - 1. With Count = 3, table(2)
        ''' is the last row and table(3) throws IndexOutOfRangeException from the Rows collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_ShzVR060KazeiNogyoRow
            Get
                ' CType does a checked cast, so an element that is not a T_ShzVR060KazeiNogyoRow
                ' raises InvalidCastException rather than giving Nothing. A row returned here may
                ' be in the Deleted state, and reading its current values then throws
                ' DeletedRowInaccessibleException.
                Return CType(Me.Rows(index),T_ShzVR060KazeiNogyoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Appends a row the caller has already filled in. The row must not belong to a table yet.
        ''' Passing the same row twice, or a row already held by another table, makes Rows.Add throw
        ''' ArgumentException instead of adding a duplicate.
        ''' </summary>
        Public Overloads Sub AddT_ShzVR060KazeiNogyoRow(ByVal row As T_ShzVR060KazeiNogyoRow)
            ' Rows.Add sets the row's state to Added and raises the table's RowChanging and
            ' RowChanged events with DataRowAction.Add. It also enforces the table's constraints.
            ' A duplicate key, or DBNull in a column that disallows it, therefore fails here and
            ' the row is left out of the table.
            Me.Rows.Add(row)
        End Sub
    End Class
    
    Partial Public Class T_ShzVR060KazeiNogyoRow
        ''' <summary>
        ''' Each IsNull function reports whether its column's cell holds DBNull in the row's default
        ''' version. It is the test to make before reading the cell as a typed value. An empty
        ''' string or a zero is a real value and gives False.
        ''' </summary>
        Public Function IsNogyoKazei3ANull() As Boolean
            ' Me.tableT_ShzVR060KazeiNogyo is the table this row belongs to. Going through its
            ' column property instead of a column name means the row reads the cell through the
            ' column object directly.
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei3AColumn)
        End Function
        
        ''' <summary>
        ''' Each SetNull helper clears one cell by writing DBNull into it. Convert.DBNull is the
        ''' same object as DBNull.Value, the marker ADO.NET uses for a missing value, so IsNull on
        ''' the same column reports True straight afterwards.
        ''' </summary>
        Public Sub SetNogyoKazei3ANull()
            ' Assigning through the indexer raises the table's ColumnChanging and ColumnChanged
            ' events. For a row in the table, a column that disallows nulls throws
            ' NoNullAllowedException; inside BeginEdit that check waits until EndEdit. A ReadOnly
            ' column throws ReadOnlyException, and a Deleted row throws
            ' DeletedRowInaccessibleException.
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei3AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Take an Unchanged row whose 3B cell holds a value. After SetNogyoKazei3BNull,
        ''' IsNogyoKazei3BNull returns True and RowState becomes Modified. The row indexer with
        ''' NogyoKazei3BColumn and DataRowVersion.Original still gives the old value until
        ''' AcceptChanges. RejectChanges would bring the old value back.
        ''' </summary>
        Public Function IsNogyoKazei3BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei3BColumn)
        End Function
        
        Public Sub SetNogyoKazei3BNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei3BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' For a row still in the Added state the same assignment leaves it Added, because it has
        ''' no original version yet. For a Detached row, one created but not yet added, the cell
        ''' changes and the state stays Detached.
        ''' </summary>
        Public Sub SetNogyoKazei3CNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei3CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clearing several cells one after another raises change events for each assignment.
        ''' Wrapping the calls in BeginEdit and EndEdit defers the null checks to EndEdit and lets
        ''' CancelEdit undo all of them together.
        ''' </summary>
        Public Sub SetNogyoKazei3DNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei3DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' On a row in the Deleted state, this test throws DeletedRowInaccessibleException instead
        ''' of returning True or False. When rows may have been deleted, check RowState first.
        ''' </summary>
        Public Function IsNogyoKazeiMiseiCNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazeiMiseiCColumn)
        End Function
        
        ''' <summary>
        ''' Once this helper has run on an Unchanged row, the row's RowState is Modified.
        ''' GetChanges(DataRowState.Modified) on the table will then include the row with its
        ''' cleared cell.
        ''' </summary>
        Public Sub SetNogyoKazeiMiseiCNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazeiMiseiCColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazeiMiseiDNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazeiMiseiDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' SetNull helpers for 4A to 4D follow. Code that needs to test one of these cells before
        ''' reading it can call the row's IsNull with the table's matching 4 group column property.
        ''' </summary>
        Public Sub SetNogyoKazei4ANull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei4AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei4BNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei4BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei4CNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei4CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei4DNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei4DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsNogyoKazei5ANull and the setter below form a pair: test, then read or clear. Writing
        ''' DBNull and then testing gives True at once, because the change goes into the current
        ''' version immediately and does not wait for AcceptChanges.
        ''' </summary>
        Public Function IsNogyoKazei5ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei5AColumn)
        End Function
        
        Public Sub SetNogyoKazei5ANull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei5AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Whether SetNogyoKazei6ANull can succeed depends on the column's AllowDBNull setting.
        ''' When AllowDBNull is False, writing DBNull into a row that belongs to the table raises
        ''' NoNullAllowedException and the old value stays.
        ''' </summary>
        Public Function IsNogyoKazei6ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei6AColumn)
        End Function
        
        Public Sub SetNogyoKazei6ANull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei6AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clearing a cell does not restore the column's DefaultValue. The cell holds DBNull until
        ''' something writes a new value into it.
        ''' </summary>
        Public Sub SetNogyoKazei7ANull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei7AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' After 8A is cleared, HasVersion(DataRowVersion.Original) on the row tells whether the
        ''' earlier value is still there to compare against. It is False for rows in the Added
        ''' state.
        ''' </summary>
        Public Function IsNogyoKazei8ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei8AColumn)
        End Function
        
        Public Sub SetNogyoKazei8ANull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei8AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei8BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei8BColumn)
        End Function
        
        Public Sub SetNogyoKazei8BNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei8BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei8CNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei8CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The table exposes 9E to 9G columns as well. The row helpers here cover the A to D cells:
        ''' IsNull tests for A and B, and setters for A to D.
        ''' </summary>
        Public Function IsNogyoKazei9ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei9AColumn)
        End Function
        
        Public Sub SetNogyoKazei9ANull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei9AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei9BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei9BColumn)
        End Function
        
        Public Sub SetNogyoKazei9BNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei9BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei9CNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei9CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei9DNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei9DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' ColumnChanging handlers on the table see the proposed DBNull before it is stored. A
        ''' handler that throws there stops SetNogyoKazei10ANull and leaves the old value in place.
        ''' </summary>
        Public Function IsNogyoKazei10ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei10AColumn)
        End Function
        
        Public Sub SetNogyoKazei10ANull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei10AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei10BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei10BColumn)
        End Function
        
        Public Sub SetNogyoKazei10BNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei10BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei10CNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei10CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Group 11 follows the same helper pattern as group 9: IsNull tests for A and B, and
        ''' SetNull helpers for A to D. Group 12 below repeats it.
        ''' </summary>
        Public Function IsNogyoKazei11ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei11AColumn)
        End Function
        
        Public Sub SetNogyoKazei11ANull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei11AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei11BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei11BColumn)
        End Function
        
        Public Sub SetNogyoKazei11BNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei11BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei11CNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei11CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei11DNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei11DColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei12ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei12AColumn)
        End Function
        
        Public Sub SetNogyoKazei12ANull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei12AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei12BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei12BColumn)
        End Function
        
        Public Sub SetNogyoKazei12BNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei12BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei12CNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei12CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei12DNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei12DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' For groups 13 to 16 and group 18, the row offers an IsNull test and a SetNull helper for
        ''' A, plus a SetNull helper for C.
        ''' </summary>
        Public Function IsNogyoKazei13ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei13AColumn)
        End Function
        
        Public Sub SetNogyoKazei13ANull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei13AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei13CNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei13CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei14ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei14AColumn)
        End Function
        
        Public Sub SetNogyoKazei14ANull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei14AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei14CNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei14CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei15ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei15AColumn)
        End Function
        
        Public Sub SetNogyoKazei15ANull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei15AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei15CNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei15CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei16ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei16AColumn)
        End Function
        
        Public Sub SetNogyoKazei16ANull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei16AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei16CNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei16CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Group 17 follows the pattern of group 8: IsNull tests for A and B, and SetNull helpers
        ''' for A to C.
        ''' </summary>
        Public Function IsNogyoKazei17ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei17AColumn)
        End Function
        
        Public Sub SetNogyoKazei17ANull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei17AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei17BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei17BColumn)
        End Function
        
        Public Sub SetNogyoKazei17BNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei17BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei17CNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei17CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei18ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei18AColumn)
        End Function
        
        Public Sub SetNogyoKazei18ANull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei18AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei18CNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei18CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Groups 19, 20, 23 and 26 each have an IsNull test for A and SetNull helpers for A and B.
        ''' </summary>
        Public Function IsNogyoKazei19ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei19AColumn)
        End Function
        
        Public Sub SetNogyoKazei19ANull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei19AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei19BNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei19BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei20ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei20AColumn)
        End Function
        
        Public Sub SetNogyoKazei20ANull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei20AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei20BNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei20BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Groups 21, 22, 24 and 25 each have IsNull tests for A and B and SetNull helpers for A to
        ''' C.
        ''' </summary>
        Public Function IsNogyoKazei21ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei21AColumn)
        End Function
        
        Public Sub SetNogyoKazei21ANull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei21AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei21BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei21BColumn)
        End Function
        
        Public Sub SetNogyoKazei21BNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei21BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei21CNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei21CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei22ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei22AColumn)
        End Function
        
        Public Sub SetNogyoKazei22ANull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei22AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei22BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei22BColumn)
        End Function
        
        Public Sub SetNogyoKazei22BNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei22BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei22CNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei22CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei23ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei23AColumn)
        End Function
        
        Public Sub SetNogyoKazei23ANull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei23AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei23BNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei23BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei24ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei24AColumn)
        End Function
        
        Public Sub SetNogyoKazei24ANull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei24AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei24BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei24BColumn)
        End Function
        
        Public Sub SetNogyoKazei24BNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei24BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei24CNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei24CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei25ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei25AColumn)
        End Function
        
        Public Sub SetNogyoKazei25ANull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei25AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei25BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei25BColumn)
        End Function
        
        Public Sub SetNogyoKazei25BNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei25BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei25CNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei25CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei26ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei26AColumn)
        End Function
        
        Public Sub SetNogyoKazei26ANull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei26AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei26BNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei26BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Groups 27, 28 and 29 each have IsNull tests for A and B and SetNull helpers for A to D.
        ''' </summary>
        Public Function IsNogyoKazei27ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei27AColumn)
        End Function
        
        Public Sub SetNogyoKazei27ANull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei27AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei27BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei27BColumn)
        End Function
        
        Public Sub SetNogyoKazei27BNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei27BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei27CNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei27CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei27DNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei27DColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei28ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei28AColumn)
        End Function
        
        Public Sub SetNogyoKazei28ANull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei28AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei28BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei28BColumn)
        End Function
        
        Public Sub SetNogyoKazei28BNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei28BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei28CNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei28CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei28DNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei28DColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei29ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei29AColumn)
        End Function
        
        Public Sub SetNogyoKazei29ANull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei29AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei29BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei29BColumn)
        End Function
        
        Public Sub SetNogyoKazei29BNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei29BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei29CNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei29CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei29DNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei29DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Group 30 has the same helpers as groups 27 to 29: IsNull tests for A and B, and SetNull
        ''' helpers for A to D.
        ''' </summary>
        Public Function IsNogyoKazei30ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei30AColumn)
        End Function
        
        Public Sub SetNogyoKazei30ANull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei30AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei30BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei30BColumn)
        End Function
        
        Public Sub SetNogyoKazei30BNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei30BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei30CNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei30CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei30DNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei30DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Group 31 has SetNull helpers for A through E. Code that must test these cells can call
        ''' the row's IsNull with the table's 31 group column properties.
        ''' </summary>
        Public Sub SetNogyoKazei31ANull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei31AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei31BNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei31BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei31CNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei31CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei31DNull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei31DColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei31ENull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei31EColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' 32A, 33A and 34A each have an IsNull test and a SetNull helper; 35A and 36A below have
        ''' SetNull helpers.
        ''' </summary>
        Public Function IsNogyoKazei32ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei32AColumn)
        End Function
        
        Public Sub SetNogyoKazei32ANull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei32AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei33ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei33AColumn)
        End Function
        
        Public Sub SetNogyoKazei33ANull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei33AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei34ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei34AColumn)
        End Function
        
        Public Sub SetNogyoKazei34ANull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei34AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei35ANull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei35AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetNogyoKazei36ANull()
            Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei36AColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the argument object for the delegate at the top of the file, carrying the affected
    ''' row and the DataRowAction. Both are fixed by the constructor and exposed read-only, so a
    ''' handler can read what the event reports but cannot change it.
    ''' </summary>
    Public Class T_ShzVR060KazeiNogyoRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' eventRow holds a reference to the live row, not a snapshot of its values. A handler that
        ''' reads the row later sees whatever the row holds at that moment.
        ''' </summary>
        Private eventRow As T_ShzVR060KazeiNogyoRow
        
        ''' <summary>
        ''' eventAction is a DataRowAction value such as Add, Change, Delete, Commit or Rollback. It
        ''' tells a handler whether the row was inserted, edited, removed, accepted or rolled back.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The constructor stores both arguments exactly as given, without checking them. A Nothing
        ''' row is kept as Nothing and returned that way by Row.
        ''' </summary>
        Public Sub New(ByVal row As T_ShzVR060KazeiNogyoRow, ByVal action As Global.System.Data.DataRowAction)
            ' MyBase.New runs the parameterless EventArgs constructor before the two fields are
            ' set.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Row returns the same row object that was passed to the constructor. For a Delete action,
        ''' reading that row's current values throws DeletedRowInaccessibleException once the
        ''' deletion has taken effect. Handlers that read values therefore need to look at Action
        ''' first.
        ''' </summary>
        Public ReadOnly Property Row() As T_ShzVR060KazeiNogyoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Action is fixed for the life of the argument object. Passing the same instance to
        ''' several handlers gives all of them the same action.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
