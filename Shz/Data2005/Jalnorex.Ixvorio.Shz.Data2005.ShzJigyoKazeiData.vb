' Defines a typed DataSet with one typed table whose rows hold a string JimushoID, an integer
' NaibuID, a long run of decimal JigyoKazei amounts with six string name columns among them, and
' RowVersion, LastUpdateUserID and LastUpdateTime columns. Callers add rows through
' AddT_ShzJigyoKazeiRow, which fills a new typed row by position and appends it, fetch a row by
' its JimushoID and NaibuID pair through FindByJimushoIDNaibuID, and iterate the rows with For
' Each. The table keeps private DataColumn fields that InitVars fills by name from the Columns
' collection. Clone relies on CreateInstance to keep the copy typed, then runs InitVars so the
' copy's fields point at its own columns rather than the source's.
Partial Public Class ShzJigyoKazeiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzJigyoKazeiDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' First element of the value array built in AddT_ShzJigyoKazeiRow and first value handed
        ''' to Rows.Find, so its place in the column order matters to both methods.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column paired with JimushoID in FindByJimushoIDNaibuID; it is the second value
        ''' of both the lookup array and the ItemArray.
        ''' </summary>
        Private columnNaibuID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Each numbered JigyoKazei column with an A, B or C suffix is given a Decimal in
        ''' AddT_ShzJigyoKazeiRow, and its field is set from the column of the same name in
        ''' InitVars.
        ''' </summary>
        Private columnJigyoKazei1A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei1B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei1C As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Item 2, like items 4 to 7 and 33, has only an A column, so the numbered set is not a
        ''' full grid of A, B and C.
        ''' </summary>
        Private columnJigyoKazei2A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei3A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei3B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei3C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei4A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei5A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei6A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei7A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei8A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei8B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei8C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei9A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei9B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei9C As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Item 10 has A and C but no B, and items 16 and 17 follow the same pattern, so code that
        ''' builds column names from a number and a letter must not assume all three letters exist.
        ''' </summary>
        Private columnJigyoKazei10A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei10C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei11A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei11B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei11C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei12A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei12B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei12C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei13A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei13B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei13C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei14A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei14B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei14C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei15A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei15B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei16A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei16C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei17A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei17C As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Items 18, 22 and 24 have A and B but no C.
        ''' </summary>
        Private columnJigyoKazei18A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei18B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei19A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei19B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei19C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei20A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei20B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei20C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei21A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei21B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei21C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei22A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei22B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei23A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei23B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei23C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei24A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei24B As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' From item 25 to item 30 each group starts with a String name column placed just before
        ''' its A, B and C amounts, and the argument list and value array follow that same order.
        ''' </summary>
        Private columnJigyoKazeiName25 As Global.System.Data.DataColumn
        
        Private columnJigyoKazei25A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei25B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei25C As Global.System.Data.DataColumn
        
        Private columnJigyoKazeiName26 As Global.System.Data.DataColumn
        
        Private columnJigyoKazei26A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei26B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei26C As Global.System.Data.DataColumn
        
        Private columnJigyoKazeiName27 As Global.System.Data.DataColumn
        
        Private columnJigyoKazei27A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei27B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei27C As Global.System.Data.DataColumn
        
        Private columnJigyoKazeiName28 As Global.System.Data.DataColumn
        
        Private columnJigyoKazei28A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei28B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei28C As Global.System.Data.DataColumn
        
        Private columnJigyoKazeiName29 As Global.System.Data.DataColumn
        
        Private columnJigyoKazei29A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei29B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei29C As Global.System.Data.DataColumn
        
        Private columnJigyoKazeiName30 As Global.System.Data.DataColumn
        
        Private columnJigyoKazei30A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei30B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei30C As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Items 31 and 32 go back to plain A, B and C amounts with no name column.
        ''' </summary>
        Private columnJigyoKazei31A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei31B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei31C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei32A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei32B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei32C As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Last amount column; the three columns after it close both the argument list and the
        ''' value array.
        ''' </summary>
        Private columnJigyoKazei33A As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Passed to AddT_ShzJigyoKazeiRow as a byte array and stored as given; nothing in this
        ''' table reads or compares it.
        ''' </summary>
        Private columnRowVersion As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Given as a String in AddT_ShzJigyoKazeiRow and stored alongside LastUpdateTime.
        ''' </summary>
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Final column, taking the Date passed as the last argument of AddT_ShzJigyoKazeiRow.
        ''' </summary>
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds a detached typed row, fills every column in one assignment and appends it to the
        ''' table, returning the row now attached. The argument order is the column order, so
        ''' reordering columns or parameters means changing both this signature and the array below.
        ''' </summary>
        Public Overloads Function AddT_ShzJigyoKazeiRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal JigyoKazei1A As Decimal,  _
                    ByVal JigyoKazei1B As Decimal,  _
                    ByVal JigyoKazei1C As Decimal,  _
                    ByVal JigyoKazei2A As Decimal,  _
                    ByVal JigyoKazei3A As Decimal,  _
                    ByVal JigyoKazei3B As Decimal,  _
                    ByVal JigyoKazei3C As Decimal,  _
                    ByVal JigyoKazei4A As Decimal,  _
                    ByVal JigyoKazei5A As Decimal,  _
                    ByVal JigyoKazei6A As Decimal,  _
                    ByVal JigyoKazei7A As Decimal,  _
                    ByVal JigyoKazei8A As Decimal,  _
                    ByVal JigyoKazei8B As Decimal,  _
                    ByVal JigyoKazei8C As Decimal,  _
                    ByVal JigyoKazei9A As Decimal,  _
                    ByVal JigyoKazei9B As Decimal,  _
                    ByVal JigyoKazei9C As Decimal,  _
                    ByVal JigyoKazei10A As Decimal,  _
                    ByVal JigyoKazei10C As Decimal,  _
                    ByVal JigyoKazei11A As Decimal,  _
                    ByVal JigyoKazei11B As Decimal,  _
                    ByVal JigyoKazei11C As Decimal,  _
                    ByVal JigyoKazei12A As Decimal,  _
                    ByVal JigyoKazei12B As Decimal,  _
                    ByVal JigyoKazei12C As Decimal,  _
                    ByVal JigyoKazei13A As Decimal,  _
                    ByVal JigyoKazei13B As Decimal,  _
                    ByVal JigyoKazei13C As Decimal,  _
                    ByVal JigyoKazei14A As Decimal,  _
                    ByVal JigyoKazei14B As Decimal,  _
                    ByVal JigyoKazei14C As Decimal,  _
                    ByVal JigyoKazei15A As Decimal,  _
                    ByVal JigyoKazei15B As Decimal,  _
                    ByVal JigyoKazei16A As Decimal,  _
                    ByVal JigyoKazei16C As Decimal,  _
                    ByVal JigyoKazei17A As Decimal,  _
                    ByVal JigyoKazei17C As Decimal,  _
                    ByVal JigyoKazei18A As Decimal,  _
                    ByVal JigyoKazei18B As Decimal,  _
                    ByVal JigyoKazei19A As Decimal,  _
                    ByVal JigyoKazei19B As Decimal,  _
                    ByVal JigyoKazei19C As Decimal,  _
                    ByVal JigyoKazei20A As Decimal,  _
                    ByVal JigyoKazei20B As Decimal,  _
                    ByVal JigyoKazei20C As Decimal,  _
                    ByVal JigyoKazei21A As Decimal,  _
                    ByVal JigyoKazei21B As Decimal,  _
                    ByVal JigyoKazei21C As Decimal,  _
                    ByVal JigyoKazei22A As Decimal,  _
                    ByVal JigyoKazei22B As Decimal,  _
                    ByVal JigyoKazei23A As Decimal,  _
                    ByVal JigyoKazei23B As Decimal,  _
                    ByVal JigyoKazei23C As Decimal,  _
                    ByVal JigyoKazei24A As Decimal,  _
                    ByVal JigyoKazei24B As Decimal,  _
                    ByVal JigyoKazeiName25 As String,  _
                    ByVal JigyoKazei25A As Decimal,  _
                    ByVal JigyoKazei25B As Decimal,  _
                    ByVal JigyoKazei25C As Decimal,  _
                    ByVal JigyoKazeiName26 As String,  _
                    ByVal JigyoKazei26A As Decimal,  _
                    ByVal JigyoKazei26B As Decimal,  _
                    ByVal JigyoKazei26C As Decimal,  _
                    ByVal JigyoKazeiName27 As String,  _
                    ByVal JigyoKazei27A As Decimal,  _
                    ByVal JigyoKazei27B As Decimal,  _
                    ByVal JigyoKazei27C As Decimal,  _
                    ByVal JigyoKazeiName28 As String,  _
                    ByVal JigyoKazei28A As Decimal,  _
                    ByVal JigyoKazei28B As Decimal,  _
                    ByVal JigyoKazei28C As Decimal,  _
                    ByVal JigyoKazeiName29 As String,  _
                    ByVal JigyoKazei29A As Decimal,  _
                    ByVal JigyoKazei29B As Decimal,  _
                    ByVal JigyoKazei29C As Decimal,  _
                    ByVal JigyoKazeiName30 As String,  _
                    ByVal JigyoKazei30A As Decimal,  _
                    ByVal JigyoKazei30B As Decimal,  _
                    ByVal JigyoKazei30C As Decimal,  _
                    ByVal JigyoKazei31A As Decimal,  _
                    ByVal JigyoKazei31B As Decimal,  _
                    ByVal JigyoKazei31C As Decimal,  _
                    ByVal JigyoKazei32A As Decimal,  _
                    ByVal JigyoKazei32B As Decimal,  _
                    ByVal JigyoKazei32C As Decimal,  _
                    ByVal JigyoKazei33A As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As T_ShzJigyoKazeiRow
            ' The cast expects NewRow to produce a T_ShzJigyoKazeiRow; a fresh row starts detached
            ' and holds column defaults until ItemArray is set.
            Dim rowT_ShzJigyoKazeiRow As T_ShzJigyoKazeiRow = CType(Me.NewRow,T_ShzJigyoKazeiRow)
            ' Values are matched to columns by position alone: element 0 goes to the first column,
            ' element 1 to the second and so on. Swapping two Decimal arguments compiles and runs
            ' but writes the amounts into each other's columns, while a misplaced String or Byte
            ' array fails when converted to the column's type.
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, JigyoKazei1A, JigyoKazei1B, JigyoKazei1C, JigyoKazei2A, JigyoKazei3A, JigyoKazei3B, JigyoKazei3C, JigyoKazei4A, JigyoKazei5A, JigyoKazei6A, JigyoKazei7A, JigyoKazei8A, JigyoKazei8B, JigyoKazei8C, JigyoKazei9A, JigyoKazei9B, JigyoKazei9C, JigyoKazei10A, JigyoKazei10C, JigyoKazei11A, JigyoKazei11B, JigyoKazei11C, JigyoKazei12A, JigyoKazei12B, JigyoKazei12C, JigyoKazei13A, JigyoKazei13B, JigyoKazei13C, JigyoKazei14A, JigyoKazei14B, JigyoKazei14C, JigyoKazei15A, JigyoKazei15B, JigyoKazei16A, JigyoKazei16C, JigyoKazei17A, JigyoKazei17C, JigyoKazei18A, JigyoKazei18B, JigyoKazei19A, JigyoKazei19B, JigyoKazei19C, JigyoKazei20A, JigyoKazei20B, JigyoKazei20C, JigyoKazei21A, JigyoKazei21B, JigyoKazei21C, JigyoKazei22A, JigyoKazei22B, JigyoKazei23A, JigyoKazei23B, JigyoKazei23C, JigyoKazei24A, JigyoKazei24B, JigyoKazeiName25, JigyoKazei25A, JigyoKazei25B, JigyoKazei25C, JigyoKazeiName26, JigyoKazei26A, JigyoKazei26B, JigyoKazei26C, JigyoKazeiName27, JigyoKazei27A, JigyoKazei27B, JigyoKazei27C, JigyoKazeiName28, JigyoKazei28A, JigyoKazei28B, JigyoKazei28C, JigyoKazeiName29, JigyoKazei29A, JigyoKazei29B, JigyoKazei29C, JigyoKazeiName30, JigyoKazei30A, JigyoKazei30B, JigyoKazei30C, JigyoKazei31A, JigyoKazei31B, JigyoKazei31C, JigyoKazei32A, JigyoKazei32B, JigyoKazei32C, JigyoKazei33A, RowVersion, LastUpdateUserID, LastUpdateTime}
            ' Setting ItemArray writes all values together and checks each against its column
            ' type, so a conversion failure throws before the row joins the table.
            rowT_ShzJigyoKazeiRow.ItemArray = columnValuesArray
            ' Adding attaches the row and applies the table's constraints; if a primary key is
            ' set, a row whose key values match an existing row throws ConstraintException and the
            ' row is not added.
            Me.Rows.Add(rowT_ShzJigyoKazeiRow)
            ' The returned row is the same instance now held in Rows, so later changes to it show
            ' up in the table.
            Return rowT_ShzJigyoKazeiRow
        End Function
        
        ''' <summary>
        ''' Looks up a row by the JimushoID and NaibuID pair and returns Nothing when no row
        ''' matches.
        ''' </summary>
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As T_ShzJigyoKazeiRow
            ' Rows.Find compares the array against the table's primary key columns in key order,
            ' so it needs a two-column primary key matching JimushoID then NaibuID. With no
            ' primary key set it throws MissingPrimaryKeyException, and with a key of another
            ' length it throws ArgumentException.
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),T_ShzJigyoKazeiRow)
        End Function
        
        ''' <summary>
        ''' Implements the untyped IEnumerable, so For Each over the table yields Object items that
        ''' callers cast to T_ShzJigyoKazeiRow.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Hands back the Rows collection's enumerator, giving rows in collection order; adding
            ' or removing rows while enumerating throws from that enumerator.
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Returns an empty copy with the same schema and no rows, typed as this table so the copy
        ''' keeps the typed methods.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone creates the new instance through CreateInstance, which is why this
            ' cast to the typed table succeeds.
            Dim cln As T_ShzJigyoKazeiDataTable = CType(MyBase.Clone,T_ShzJigyoKazeiDataTable)
            ' The clone has its own DataColumn objects, so its cached column fields must be set
            ' from its own Columns collection; without this step they could be left empty or point
            ' at the source table's columns.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Called by the base DataTable when it needs a fresh instance, as in Clone; returning the
        ''' typed class here rather than a plain DataTable keeps clones and copies typed.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_ShzJigyoKazeiDataTable
        End Function
        
        ''' <summary>
        ''' Fills every cached column field by looking up the column of the same name. A name not
        ''' found in Columns leaves its field as Nothing without raising an error, so renaming a
        ''' column means updating the string here too. The lookups are by name, so their order does
        ''' not matter.
        ''' </summary>
        Friend Sub InitVars()
            ' Indexing Columns by a string returns the column with that name, which must already
            ' exist before this runs.
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnJigyoKazei1A = MyBase.Columns("JigyoKazei1A")
            Me.columnJigyoKazei1B = MyBase.Columns("JigyoKazei1B")
            Me.columnJigyoKazei1C = MyBase.Columns("JigyoKazei1C")
            Me.columnJigyoKazei2A = MyBase.Columns("JigyoKazei2A")
            Me.columnJigyoKazei3A = MyBase.Columns("JigyoKazei3A")
            Me.columnJigyoKazei3B = MyBase.Columns("JigyoKazei3B")
            Me.columnJigyoKazei3C = MyBase.Columns("JigyoKazei3C")
            Me.columnJigyoKazei4A = MyBase.Columns("JigyoKazei4A")
            Me.columnJigyoKazei5A = MyBase.Columns("JigyoKazei5A")
            Me.columnJigyoKazei6A = MyBase.Columns("JigyoKazei6A")
            Me.columnJigyoKazei7A = MyBase.Columns("JigyoKazei7A")
            Me.columnJigyoKazei8A = MyBase.Columns("JigyoKazei8A")
            Me.columnJigyoKazei8B = MyBase.Columns("JigyoKazei8B")
            Me.columnJigyoKazei8C = MyBase.Columns("JigyoKazei8C")
            Me.columnJigyoKazei9A = MyBase.Columns("JigyoKazei9A")
            Me.columnJigyoKazei9B = MyBase.Columns("JigyoKazei9B")
            Me.columnJigyoKazei9C = MyBase.Columns("JigyoKazei9C")
            Me.columnJigyoKazei10A = MyBase.Columns("JigyoKazei10A")
            Me.columnJigyoKazei10C = MyBase.Columns("JigyoKazei10C")
            Me.columnJigyoKazei11A = MyBase.Columns("JigyoKazei11A")
            Me.columnJigyoKazei11B = MyBase.Columns("JigyoKazei11B")
            Me.columnJigyoKazei11C = MyBase.Columns("JigyoKazei11C")
            Me.columnJigyoKazei12A = MyBase.Columns("JigyoKazei12A")
            Me.columnJigyoKazei12B = MyBase.Columns("JigyoKazei12B")
            Me.columnJigyoKazei12C = MyBase.Columns("JigyoKazei12C")
            Me.columnJigyoKazei13A = MyBase.Columns("JigyoKazei13A")
            Me.columnJigyoKazei13B = MyBase.Columns("JigyoKazei13B")
            Me.columnJigyoKazei13C = MyBase.Columns("JigyoKazei13C")
            Me.columnJigyoKazei14A = MyBase.Columns("JigyoKazei14A")
            Me.columnJigyoKazei14B = MyBase.Columns("JigyoKazei14B")
            Me.columnJigyoKazei14C = MyBase.Columns("JigyoKazei14C")
            Me.columnJigyoKazei15A = MyBase.Columns("JigyoKazei15A")
            Me.columnJigyoKazei15B = MyBase.Columns("JigyoKazei15B")
            Me.columnJigyoKazei16A = MyBase.Columns("JigyoKazei16A")
            Me.columnJigyoKazei16C = MyBase.Columns("JigyoKazei16C")
            Me.columnJigyoKazei17A = MyBase.Columns("JigyoKazei17A")
            Me.columnJigyoKazei17C = MyBase.Columns("JigyoKazei17C")
            Me.columnJigyoKazei18A = MyBase.Columns("JigyoKazei18A")
            Me.columnJigyoKazei18B = MyBase.Columns("JigyoKazei18B")
            Me.columnJigyoKazei19A = MyBase.Columns("JigyoKazei19A")
            Me.columnJigyoKazei19B = MyBase.Columns("JigyoKazei19B")
            Me.columnJigyoKazei19C = MyBase.Columns("JigyoKazei19C")
            Me.columnJigyoKazei20A = MyBase.Columns("JigyoKazei20A")
            Me.columnJigyoKazei20B = MyBase.Columns("JigyoKazei20B")
            Me.columnJigyoKazei20C = MyBase.Columns("JigyoKazei20C")
            Me.columnJigyoKazei21A = MyBase.Columns("JigyoKazei21A")
            Me.columnJigyoKazei21B = MyBase.Columns("JigyoKazei21B")
            Me.columnJigyoKazei21C = MyBase.Columns("JigyoKazei21C")
            Me.columnJigyoKazei22A = MyBase.Columns("JigyoKazei22A")
            Me.columnJigyoKazei22B = MyBase.Columns("JigyoKazei22B")
            Me.columnJigyoKazei23A = MyBase.Columns("JigyoKazei23A")
            Me.columnJigyoKazei23B = MyBase.Columns("JigyoKazei23B")
            Me.columnJigyoKazei23C = MyBase.Columns("JigyoKazei23C")
            Me.columnJigyoKazei24A = MyBase.Columns("JigyoKazei24A")
            Me.columnJigyoKazei24B = MyBase.Columns("JigyoKazei24B")
            ' Name columns are looked up the same way as the amounts; this one holds a String
            ' rather than a Decimal.
            Me.columnJigyoKazeiName25 = MyBase.Columns("JigyoKazeiName25")
            Me.columnJigyoKazei25A = MyBase.Columns("JigyoKazei25A")
            Me.columnJigyoKazei25B = MyBase.Columns("JigyoKazei25B")
            Me.columnJigyoKazei25C = MyBase.Columns("JigyoKazei25C")
            Me.columnJigyoKazeiName26 = MyBase.Columns("JigyoKazeiName26")
            Me.columnJigyoKazei26A = MyBase.Columns("JigyoKazei26A")
            Me.columnJigyoKazei26B = MyBase.Columns("JigyoKazei26B")
            Me.columnJigyoKazei26C = MyBase.Columns("JigyoKazei26C")
            Me.columnJigyoKazeiName27 = MyBase.Columns("JigyoKazeiName27")
            Me.columnJigyoKazei27A = MyBase.Columns("JigyoKazei27A")
            Me.columnJigyoKazei27B = MyBase.Columns("JigyoKazei27B")
            Me.columnJigyoKazei27C = MyBase.Columns("JigyoKazei27C")
            Me.columnJigyoKazeiName28 = MyBase.Columns("JigyoKazeiName28")
            Me.columnJigyoKazei28A = MyBase.Columns("JigyoKazei28A")
            Me.columnJigyoKazei28B = MyBase.Columns("JigyoKazei28B")
            Me.columnJigyoKazei28C = MyBase.Columns("JigyoKazei28C")
            Me.columnJigyoKazeiName29 = MyBase.Columns("JigyoKazeiName29")
            Me.columnJigyoKazei29A = MyBase.Columns("JigyoKazei29A")
            Me.columnJigyoKazei29B = MyBase.Columns("JigyoKazei29B")
            Me.columnJigyoKazei29C = MyBase.Columns("JigyoKazei29C")
            Me.columnJigyoKazeiName30 = MyBase.Columns("JigyoKazeiName30")
            Me.columnJigyoKazei30A = MyBase.Columns("JigyoKazei30A")
            Me.columnJigyoKazei30B = MyBase.Columns("JigyoKazei30B")
            Me.columnJigyoKazei30C = MyBase.Columns("JigyoKazei30C")
            Me.columnJigyoKazei31A = MyBase.Columns("JigyoKazei31A")
            Me.columnJigyoKazei31B = MyBase.Columns("JigyoKazei31B")
            Me.columnJigyoKazei31C = MyBase.Columns("JigyoKazei31C")
            Me.columnJigyoKazei32A = MyBase.Columns("JigyoKazei32A")
            Me.columnJigyoKazei32B = MyBase.Columns("JigyoKazei32B")
            Me.columnJigyoKazei32C = MyBase.Columns("JigyoKazei32C")
            Me.columnJigyoKazei33A = MyBase.Columns("JigyoKazei33A")
            ' RowVersion, LastUpdateUserID and LastUpdateTime are the last three lookups, matching
            ' the tail of the AddT_ShzJigyoKazeiRow argument list.
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
    End Class
    
End Class
