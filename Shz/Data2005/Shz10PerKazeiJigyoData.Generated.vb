Option Strict Off
Option Explicit On

'''<summary>
'''Shz10PerKazeiJigyoData の型付きデータセットのうち、他の部分にないメンバー（型付きデータセット生成の形）。
'''</summary>
Partial Public Class Shz10PerKazeiJigyoData
    ''' <summary>
    ''' Handler signature for this table's typed row notifications. The sender is the object that
    ''' raises the event, and the argument is a T_Shz10PerKazeiJigyoRowChangeEvent that carries both
    ''' the affected row and the DataRowAction, so a handler reads them through typed properties.
    ''' </summary>
    Public Delegate Sub T_Shz10PerKazeiJigyoRowChangeEventHandler(ByVal sender As Object, ByVal e As T_Shz10PerKazeiJigyoRowChangeEvent)
    
    Partial Public Class T_Shz10PerKazeiJigyoDataTable
        ''' <summary>
        ''' Each ...Column property of this table returns the DataColumn object held in its private
        ''' columnX field. The row helpers further down, such as IsJigyoKazei8BNull and
        ''' SetJigyoKazei8BNull, pass that object to the DataRow indexer or to IsNull, which
        ''' addresses the cell directly instead of searching by column name.
        ''' </summary>
        Public ReadOnly Property JigyoKazei8BColumn() As Global.System.Data.DataColumn
            Get
                ' The getter only reads the field. It neither creates nor looks up a column, so it
                ' returns Nothing for as long as columnJigyoKazei8B holds no reference.
                Return Me.columnJigyoKazei8B
            End Get
        End Property
        
        ''' <summary>
        ''' The property is ReadOnly, so callers cannot replace the column exposed under this name.
        ''' They can still change settings such as Caption or DefaultValue on the object it returns.
        ''' </summary>
        Public ReadOnly Property JigyoKazei8CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei8C
            End Get
        End Property
        
        ''' <summary>
        ''' The returned reference is the table's own column. Changing AllowDBNull or ReadOnly on it
        ''' changes how every row of this table treats JigyoKazei8D, including whether
        ''' SetJigyoKazei8DNull may store DBNull there.
        ''' </summary>
        Public ReadOnly Property JigyoKazei8DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei8D
            End Get
        End Property
        
        ''' <summary>
        ''' The returned column works as a key into any row of this table, as in
        ''' row(table.JigyoKazei8EColumn). A row that belongs to a different table rejects the same
        ''' column with an ArgumentException, because the DataRow indexer checks that the column
        ''' belongs to the row's table.
        ''' </summary>
        Public ReadOnly Property JigyoKazei8EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei8E
            End Get
        End Property
        
        ''' <summary>
        ''' Repeated calls return the same instance while the field is unchanged. Comparing two
        ''' results with the Is operator is therefore a valid way to test that they refer to the
        ''' JigyoKazei8F column.
        ''' </summary>
        Public ReadOnly Property JigyoKazei8FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei8F
            End Get
        End Property
        
        ''' <summary>
        ''' IsJigyoKazei9ANull reads this column and SetJigyoKazei9ANull clears it. Both helpers go
        ''' through this property on every call and keep no copy of the column.
        ''' </summary>
        Public ReadOnly Property JigyoKazei9AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei9A
            End Get
        End Property
        
        ''' <summary>
        ''' IsJigyoKazei9BNull and SetJigyoKazei9BNull both reach the cell through this accessor.
        ''' Any change to the returned column's AllowDBNull setting therefore decides at once
        ''' whether the clearing helper succeeds.
        ''' </summary>
        Public ReadOnly Property JigyoKazei9BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei9B
            End Get
        End Property
        
        ''' <summary>
        ''' The column's DataType limits what the row indexer accepts for this cell. Writing a value
        ''' that cannot be converted to that type raises an ArgumentException from the DataRow,
        ''' while DBNull is accepted whenever AllowDBNull is True.
        ''' </summary>
        Public ReadOnly Property JigyoKazei9CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei9C
            End Get
        End Property
        
        ''' <summary>
        ''' SetJigyoKazei9DNull uses this accessor. Its Ordinal property gives the column's
        ''' zero-based position in Columns, which callers can use as an index instead of the object
        ''' itself.
        ''' </summary>
        Public ReadOnly Property JigyoKazei9DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei9D
            End Get
        End Property
        
        ''' <summary>
        ''' Because DataColumn.Table points back to the owning table, code that receives only this
        ''' column object can still reach the table and its rows.
        ''' </summary>
        Public ReadOnly Property JigyoKazei9EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei9E
            End Get
        End Property
        
        ''' <summary>
        ''' This accessor returns the column directly. It is not shared with the row-helper pairs,
        ''' because no Is or Set null helper for JigyoKazei9F appears among the row methods.
        ''' </summary>
        Public ReadOnly Property JigyoKazei9FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei9F
            End Get
        End Property
        
        ''' <summary>
        ''' IsJigyoKazei10ANull and SetJigyoKazei10ANull both address their cell through this column
        ''' object.
        ''' </summary>
        Public ReadOnly Property JigyoKazei10AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei10A
            End Get
        End Property
        
        ''' <summary>
        ''' SetJigyoKazei10CNull reaches its cell through this property. If the column's ReadOnly
        ''' flag is set to True on the returned object, that helper's assignment raises
        ''' ReadOnlyException instead of clearing the value.
        ''' </summary>
        Public ReadOnly Property JigyoKazei10CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei10C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei10DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei10D
            End Get
        End Property
        
        ''' <summary>
        ''' Like every accessor here, it returns only its own field. Suffix letters and numbers
        ''' carry no computed meaning in this code; each name maps to exactly one field.
        ''' </summary>
        Public ReadOnly Property JigyoKazei10EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei10E
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei10FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei10F
            End Get
        End Property
        
        ''' <summary>
        ''' The IsJigyoKazei11ANull and SetJigyoKazei11ANull helpers use this column. A cell cleared
        ''' with the setter reads True from the test until a non-null value is stored again.
        ''' </summary>
        Public ReadOnly Property JigyoKazei11AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei11A
            End Get
        End Property
        
        ''' <summary>
        ''' The JigyoKazei11B pair of row helpers depends on this accessor returning the same column
        ''' object that the row's table actually contains.
        ''' </summary>
        Public ReadOnly Property JigyoKazei11BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei11B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei11CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei11C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei11DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei11D
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei11EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei11E
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei11FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei11F
            End Get
        End Property
        
        ''' <summary>
        ''' Used by IsJigyoKazei12ANull and SetJigyoKazei12ANull. The column's DefaultValue is what
        ''' a freshly created row holds here before anyone writes to it; if that default is DBNull,
        ''' the test reports True on a new row.
        ''' </summary>
        Public ReadOnly Property JigyoKazei12AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei12A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei12BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei12B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei12CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei12C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei12DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei12D
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei12EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei12E
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei12FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei12F
            End Get
        End Property
        
        ''' <summary>
        ''' Serves the JigyoKazei13A helper pair on the row class in the same way as the other
        ''' numbered accessors.
        ''' </summary>
        Public ReadOnly Property JigyoKazei13AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei13A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei13BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei13B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei13CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei13C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei13DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei13D
            End Get
        End Property
        
        ''' <summary>
        ''' SetJigyoKazei13ENull writes DBNull into the column returned here. No matching null test
        ''' for 13E exists among the row methods, so callers check it with
        ''' row.IsNull(table.JigyoKazei13EColumn).
        ''' </summary>
        Public ReadOnly Property JigyoKazei13EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei13E
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei13FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei13F
            End Get
        End Property
        
        ''' <summary>
        ''' Backs IsJigyoKazei14ANull and SetJigyoKazei14ANull.
        ''' </summary>
        Public ReadOnly Property JigyoKazei14AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei14A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei14BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei14B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei14CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei14C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei14DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei14D
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei14EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei14E
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei14FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei14F
            End Get
        End Property
        
        ''' <summary>
        ''' Backs IsJigyoKazei15ANull and SetJigyoKazei15ANull. Setting the column's AllowDBNull to
        ''' False on the returned object would make that setter throw NoNullAllowedException.
        ''' </summary>
        Public ReadOnly Property JigyoKazei15AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei15A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei15BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei15B
            End Get
        End Property
        
        ''' <summary>
        ''' Backs IsJigyoKazei16ANull and SetJigyoKazei16ANull. Nothing in this table ties it to the
        ''' neighbouring 16C to 16F columns.
        ''' </summary>
        Public ReadOnly Property JigyoKazei16AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei16A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei16CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei16C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei16DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei16D
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei16EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei16E
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei16FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei16F
            End Get
        End Property
        
        ''' <summary>
        ''' Backs the JigyoKazei17A helper pair; each of those helpers touches only this one column.
        ''' </summary>
        Public ReadOnly Property JigyoKazei17AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei17A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei17CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei17C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei17DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei17D
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei17EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei17E
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei17FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei17F
            End Get
        End Property
        
        ''' <summary>
        ''' Backs IsJigyoKazei18ANull and SetJigyoKazei18ANull.
        ''' </summary>
        Public ReadOnly Property JigyoKazei18AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei18A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei18BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei18B
            End Get
        End Property
        
        ''' <summary>
        ''' Backs the JigyoKazei19A helper pair on the row class.
        ''' </summary>
        Public ReadOnly Property JigyoKazei19AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei19A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei19BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei19B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei19CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei19C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei19DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei19D
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei19EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei19E
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei19FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei19F
            End Get
        End Property
        
        ''' <summary>
        ''' Backs the JigyoKazei20A helper pair on the row class.
        ''' </summary>
        Public ReadOnly Property JigyoKazei20AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei20A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei20BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei20B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei20CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei20C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei20DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei20D
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei20EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei20E
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei20FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei20F
            End Get
        End Property
        
        ''' <summary>
        ''' Backs the JigyoKazei21A helper pair on the row class.
        ''' </summary>
        Public ReadOnly Property JigyoKazei21AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei21A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei21BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei21B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei21CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei21C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei21DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei21D
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei21EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei21E
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei21FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei21F
            End Get
        End Property
        
        ''' <summary>
        ''' Backs IsJigyoKazei22ANull and SetJigyoKazei22ANull; SetJigyoKazei22BNull uses the next
        ''' accessor.
        ''' </summary>
        Public ReadOnly Property JigyoKazei22AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei22A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei22BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei22B
            End Get
        End Property
        
        ''' <summary>
        ''' Backs the JigyoKazei23A helper pair on the row class.
        ''' </summary>
        Public ReadOnly Property JigyoKazei23AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei23A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei23BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei23B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei23CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei23C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei23DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei23D
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei23EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei23E
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei23FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei23F
            End Get
        End Property
        
        ''' <summary>
        ''' Backs IsJigyoKazei24ANull and SetJigyoKazei24ANull.
        ''' </summary>
        Public ReadOnly Property JigyoKazei24AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei24A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei24BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei24B
            End Get
        End Property
        
        ''' <summary>
        ''' This name places Name before the number, unlike its neighbours. It still only returns
        ''' columnJigyoKazeiName25, and none of the row helpers here tests or clears this column.
        ''' </summary>
        Public ReadOnly Property JigyoKazeiName25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazeiName25
            End Get
        End Property
        
        ''' <summary>
        ''' Backs IsJigyoKazei25ANull and SetJigyoKazei25ANull. It is a separate column from
        ''' JigyoKazeiName25, so clearing one never affects the other.
        ''' </summary>
        Public ReadOnly Property JigyoKazei25AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei25A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei25BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei25B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei25CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei25C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei25DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei25D
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei25EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei25E
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei25FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei25F
            End Get
        End Property
        
        ''' <summary>
        ''' Same pattern as JigyoKazeiName25Column: it returns columnJigyoKazeiName26, and its value
        ''' changes only through the row indexer, because no null helper names it.
        ''' </summary>
        Public ReadOnly Property JigyoKazeiName26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazeiName26
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei26AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei26A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei26BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei26B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei26CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei26C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei26DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei26D
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei26EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei26E
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei26FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei26F
            End Get
        End Property
        
        ''' <summary>
        ''' Returns columnJigyoKazeiName27. Code that builds property names from a number must
        ''' include the Name form, because this column does not follow the number-then-letter
        ''' pattern.
        ''' </summary>
        Public ReadOnly Property JigyoKazeiName27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazeiName27
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei27AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei27A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei27BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei27B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei27CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei27C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei27DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei27D
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei27EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei27E
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei27FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei27F
            End Get
        End Property
        
        ''' <summary>
        ''' Returns columnJigyoKazeiName28. Like the other Name columns, it can be read with
        ''' row(table.JigyoKazeiName28Column).
        ''' </summary>
        Public ReadOnly Property JigyoKazeiName28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazeiName28
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei28AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei28A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei28BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei28B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei28CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei28C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei28DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei28D
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei28EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei28E
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei28FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei28F
            End Get
        End Property
        
        ''' <summary>
        ''' Returns columnJigyoKazeiName29 without any lookup or conversion.
        ''' </summary>
        Public ReadOnly Property JigyoKazeiName29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazeiName29
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei29AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei29A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei29BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei29B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei29CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei29C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei29DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei29D
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei29EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei29E
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei29FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei29F
            End Get
        End Property
        
        ''' <summary>
        ''' Returns columnJigyoKazeiName30; the numbered 30A to 30F accessors below are independent
        ''' columns.
        ''' </summary>
        Public ReadOnly Property JigyoKazeiName30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazeiName30
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei30AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei30A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei30BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei30B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei30CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei30C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei30DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei30D
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei30EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei30E
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei30FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei30F
            End Get
        End Property
        
        ''' <summary>
        ''' Backs the JigyoKazei31A helper pair on the row class.
        ''' </summary>
        Public ReadOnly Property JigyoKazei31AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei31A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei31BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei31B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei31CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei31C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei31DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei31D
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei31EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei31E
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei31FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei31F
            End Get
        End Property
        
        ''' <summary>
        ''' SetJigyoKazei32ANull clears this column. The row methods include no null test for 32A,
        ''' so callers check it through row.IsNull with this column.
        ''' </summary>
        Public ReadOnly Property JigyoKazei32AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei32A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei32BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei32B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei32CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei32C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei32DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei32D
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei32EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei32E
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei32FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei32F
            End Get
        End Property
        
        ''' <summary>
        ''' Backs SetJigyoKazei33ANull, the last null helper on the row class.
        ''' </summary>
        Public ReadOnly Property JigyoKazei33AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei33A
            End Get
        End Property
        
        ''' <summary>
        ''' Returns columnJigyoKazei34A. No row helper addresses the 34 columns, so they are read
        ''' and written only through the indexer with these objects.
        ''' </summary>
        Public ReadOnly Property JigyoKazei34AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei34A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei34CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei34C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei34DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei34D
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei34EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei34E
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei34FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei34F
            End Get
        End Property
        
        ''' <summary>
        ''' Returns columnRowVersion in the same way as the other accessors. The row helpers below
        ''' never write this column, so clearing any JigyoKazei cell leaves its value as it was.
        ''' </summary>
        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property
        
        ''' <summary>
        ''' Returns columnLastUpdateUserID. None of the null helpers set it, so clearing a cell
        ''' through them does not change this column.
        ''' </summary>
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property
        
        ''' <summary>
        ''' Returns columnLastUpdateTime. Like the two accessors above, it has no Is or Set null
        ''' helper on the row class.
        ''' </summary>
        Public ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property
        
        ''' <summary>
        ''' Typed shortcut for Rows.Count. It is 0 on an empty table, and it still counts rows
        ''' marked Deleted, because those stay in Rows until AcceptChanges removes them.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                ' Example: with three rows loaded and one deleted but not yet accepted, this
                ' returns 3. After AcceptChanges it returns 2, and after one
                ' AddT_Shz10PerKazeiJigyoRow call it returns 3 again.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default indexer, so table(i) works without naming Item. Indexes run from 0 to Count - 1,
        ''' and DataRowCollection throws IndexOutOfRangeException outside that range, for example
        ''' Item(3) on a table holding three rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_Shz10PerKazeiJigyoRow
            Get
                ' CType narrows the stored DataRow to the typed row. It succeeds for
                ' T_Shz10PerKazeiJigyoRow instances and would raise InvalidCastException for any
                ' other DataRow type held in Rows.
                Return CType(Me.Rows(index),T_Shz10PerKazeiJigyoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Appends a row that the caller has already built, typically from the table's NewRow, to
        ''' this table. The row's cells should be filled before the call, because the Add step
        ''' checks constraints.
        ''' </summary>
        Public Overloads Sub AddT_Shz10PerKazeiJigyoRow(ByVal row As T_Shz10PerKazeiJigyoRow)
            ' DataRowCollection.Add throws ArgumentNullException for Nothing and ArgumentException
            ' for a row that already belongs to a table. On success the row state becomes Added,
            ' Count rises by one, and the row is reachable through Item at the last index.
            Me.Rows.Add(row)
        End Sub
    End Class
    
    Partial Public Class T_Shz10PerKazeiJigyoRow
        ''' <summary>
        ''' Each SetXNull on the row class stores DBNull in one cell, found through the owning
        ''' table's matching ...Column accessor via tableT_Shz10PerKazeiJigyo. It changes no other
        ''' column and returns nothing.
        ''' </summary>
        Public Sub SetJigyoKazei3DNull()
            ' Writing through the DataRow indexer raises the table's ColumnChanging and
            ' ColumnChanged events, and RowChanging and RowChanged when the row is not in an edit.
            ' An exception thrown by a handler or a constraint leaves the assignment unapplied.
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei3DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The assignment follows normal DataRow rules. It throws NoNullAllowedException if
        ''' JigyoKazei4A has AllowDBNull False, and ReadOnlyException if the column is ReadOnly.
        ''' </summary>
        Public Sub SetJigyoKazei4ANull()
            ' On a row that has been deleted, this assignment throws
            ' DeletedRowInaccessibleException, because a deleted row has no current values to
            ' change.
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei4AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when the JigyoKazei5A cell currently holds DBNull. DataRow.IsNull reads the
        ''' default version, so inside BeginEdit it sees the proposed value, and right after
        ''' SetJigyoKazei5ANull it returns True even before AcceptChanges.
        ''' </summary>
        Public Function IsJigyoKazei5ANull() As Boolean
            ' IsNull also needs a current version. Like the setters, it cannot be used on a row
            ' that has been deleted but not yet accepted.
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei5AColumn)
        End Function
        
        ''' <summary>
        ''' Pairs with IsJigyoKazei5ANull: after this call that function returns True until a
        ''' non-null value is written to JigyoKazei5A again.
        ''' </summary>
        Public Sub SetJigyoKazei5ANull()
            ' Example: on an Unchanged row whose JigyoKazei5A is 500, this makes RowState Modified
            ' while the Original version still holds 500. RejectChanges restores 500, and
            ' AcceptChanges keeps the DBNull.
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei5AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears JigyoKazei6A. The row class offers no null test for 6A, so callers use row.IsNull
        ''' with the table's JigyoKazei6AColumn.
        ''' </summary>
        Public Sub SetJigyoKazei6ANull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei6AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears JigyoKazei7A. On a row from NewRow that has not yet been passed to
        ''' AddT_Shz10PerKazeiJigyoRow, the assignment only changes the row's values, and RowState
        ''' stays Detached.
        ''' </summary>
        Public Sub SetJigyoKazei7ANull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei7AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether JigyoKazei8A holds DBNull. It tests the cell only and says nothing about
        ''' the neighbouring 8B to 8F columns.
        ''' </summary>
        Public Function IsJigyoKazei8ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei8AColumn)
        End Function
        
        ''' <summary>
        ''' Clears JigyoKazei8A. Calling it on a cell that is already DBNull is harmless: the value
        ''' stays DBNull and the column-change events still fire.
        ''' </summary>
        Public Sub SetJigyoKazei8ANull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei8AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for JigyoKazei8B, the column returned by JigyoKazei8BColumn on the owning
        ''' table.
        ''' </summary>
        Public Function IsJigyoKazei8BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei8BColumn)
        End Function
        
        ''' <summary>
        ''' Clears JigyoKazei8B. A later IsJigyoKazei8BNull call returns True.
        ''' </summary>
        Public Sub SetJigyoKazei8BNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei8BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears JigyoKazei8C through the table's JigyoKazei8CColumn accessor.
        ''' </summary>
        Public Sub SetJigyoKazei8CNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei8CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei8DNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei8DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for JigyoKazei9A. It is meant to be checked before reading the cell as a typed
        ''' value, because DBNull does not convert to a number or string.
        ''' </summary>
        Public Function IsJigyoKazei9ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei9AColumn)
        End Function
        
        ''' <summary>
        ''' Clears JigyoKazei9A, which flips IsJigyoKazei9ANull to True.
        ''' </summary>
        Public Sub SetJigyoKazei9ANull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei9AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for JigyoKazei9B; it reads the current cell without changing the row.
        ''' </summary>
        Public Function IsJigyoKazei9BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei9BColumn)
        End Function
        
        Public Sub SetJigyoKazei9BNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei9BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei9CNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei9CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei9DNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei9DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for JigyoKazei10A, reached through the table's JigyoKazei10AColumn.
        ''' </summary>
        Public Function IsJigyoKazei10ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei10AColumn)
        End Function
        
        ''' <summary>
        ''' Clears JigyoKazei10A. If the row is inside BeginEdit, the DBNull stays proposed until
        ''' EndEdit, and CancelEdit discards it.
        ''' </summary>
        Public Sub SetJigyoKazei10ANull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei10AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears JigyoKazei10C. The setter exists without a matching test, so callers read the
        ''' state with row.IsNull(table.JigyoKazei10CColumn).
        ''' </summary>
        Public Sub SetJigyoKazei10CNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei10CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei10DNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei10DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for JigyoKazei11A.
        ''' </summary>
        Public Function IsJigyoKazei11ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei11AColumn)
        End Function
        
        Public Sub SetJigyoKazei11ANull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei11AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei11BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei11BColumn)
        End Function
        
        Public Sub SetJigyoKazei11BNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei11BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei11CNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei11CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei11DNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei11DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for JigyoKazei12A; it pairs with SetJigyoKazei12ANull just below.
        ''' </summary>
        Public Function IsJigyoKazei12ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei12AColumn)
        End Function
        
        Public Sub SetJigyoKazei12ANull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei12AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei12BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei12BColumn)
        End Function
        
        Public Sub SetJigyoKazei12BNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei12BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei12CNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei12CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei12DNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei12DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for JigyoKazei13A.
        ''' </summary>
        Public Function IsJigyoKazei13ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei13AColumn)
        End Function
        
        Public Sub SetJigyoKazei13ANull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei13AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei13BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei13BColumn)
        End Function
        
        Public Sub SetJigyoKazei13BNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei13BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei13CNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei13CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears JigyoKazei13E. Unlike the 13A to 13C helpers, no null test for this column sits
        ''' beside it.
        ''' </summary>
        Public Sub SetJigyoKazei13ENull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei13EColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for JigyoKazei14A.
        ''' </summary>
        Public Function IsJigyoKazei14ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei14AColumn)
        End Function
        
        Public Sub SetJigyoKazei14ANull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei14AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei14BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei14BColumn)
        End Function
        
        Public Sub SetJigyoKazei14BNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei14BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei14CNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei14CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei14DNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei14DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for JigyoKazei15A; SetJigyoKazei15BNull below clears a different column and
        ''' does not affect this result.
        ''' </summary>
        Public Function IsJigyoKazei15ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei15AColumn)
        End Function
        
        Public Sub SetJigyoKazei15ANull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei15AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei15BNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei15BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for JigyoKazei16A.
        ''' </summary>
        Public Function IsJigyoKazei16ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei16AColumn)
        End Function
        
        Public Sub SetJigyoKazei16ANull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei16AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears JigyoKazei16C. The helpers move from 16A to 16C, each tied to its own column
        ''' accessor.
        ''' </summary>
        Public Sub SetJigyoKazei16CNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei16CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei16DNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei16DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for JigyoKazei17A.
        ''' </summary>
        Public Function IsJigyoKazei17ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei17AColumn)
        End Function
        
        Public Sub SetJigyoKazei17ANull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei17AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei17CNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei17CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei17DNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei17DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for JigyoKazei18A.
        ''' </summary>
        Public Function IsJigyoKazei18ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei18AColumn)
        End Function
        
        Public Sub SetJigyoKazei18ANull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei18AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei18BNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei18BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for JigyoKazei19A.
        ''' </summary>
        Public Function IsJigyoKazei19ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei19AColumn)
        End Function
        
        Public Sub SetJigyoKazei19ANull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei19AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei19BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei19BColumn)
        End Function
        
        Public Sub SetJigyoKazei19BNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei19BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei19CNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei19CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei19DNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei19DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for JigyoKazei20A.
        ''' </summary>
        Public Function IsJigyoKazei20ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei20AColumn)
        End Function
        
        Public Sub SetJigyoKazei20ANull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei20AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei20BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei20BColumn)
        End Function
        
        Public Sub SetJigyoKazei20BNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei20BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei20CNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei20CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei20DNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei20DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for JigyoKazei21A.
        ''' </summary>
        Public Function IsJigyoKazei21ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei21AColumn)
        End Function
        
        Public Sub SetJigyoKazei21ANull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei21AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei21BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei21BColumn)
        End Function
        
        Public Sub SetJigyoKazei21BNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei21BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei21CNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei21CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei21DNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei21DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for JigyoKazei22A.
        ''' </summary>
        Public Function IsJigyoKazei22ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei22AColumn)
        End Function
        
        Public Sub SetJigyoKazei22ANull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei22AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei22BNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei22BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for JigyoKazei23A.
        ''' </summary>
        Public Function IsJigyoKazei23ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei23AColumn)
        End Function
        
        Public Sub SetJigyoKazei23ANull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei23AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei23BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei23BColumn)
        End Function
        
        Public Sub SetJigyoKazei23BNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei23BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei23CNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei23CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei23DNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei23DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for JigyoKazei24A.
        ''' </summary>
        Public Function IsJigyoKazei24ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei24AColumn)
        End Function
        
        Public Sub SetJigyoKazei24ANull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei24AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei24BNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei24BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for JigyoKazei25A. It addresses the lettered column, not JigyoKazeiName25.
        ''' </summary>
        Public Function IsJigyoKazei25ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei25AColumn)
        End Function
        
        Public Sub SetJigyoKazei25ANull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei25AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei25BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei25BColumn)
        End Function
        
        Public Sub SetJigyoKazei25BNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei25BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei25CNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei25CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei25DNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei25DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for JigyoKazei26A.
        ''' </summary>
        Public Function IsJigyoKazei26ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei26AColumn)
        End Function
        
        Public Sub SetJigyoKazei26ANull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei26AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei26BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei26BColumn)
        End Function
        
        Public Sub SetJigyoKazei26BNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei26BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei26CNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei26CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei26DNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei26DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for JigyoKazei27A.
        ''' </summary>
        Public Function IsJigyoKazei27ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei27AColumn)
        End Function
        
        Public Sub SetJigyoKazei27ANull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei27AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei27BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei27BColumn)
        End Function
        
        Public Sub SetJigyoKazei27BNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei27BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei27CNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei27CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei27DNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei27DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for JigyoKazei28A.
        ''' </summary>
        Public Function IsJigyoKazei28ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei28AColumn)
        End Function
        
        Public Sub SetJigyoKazei28ANull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei28AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei28BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei28BColumn)
        End Function
        
        Public Sub SetJigyoKazei28BNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei28BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei28CNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei28CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei28DNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei28DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for JigyoKazei29A.
        ''' </summary>
        Public Function IsJigyoKazei29ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei29AColumn)
        End Function
        
        Public Sub SetJigyoKazei29ANull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei29AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei29BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei29BColumn)
        End Function
        
        Public Sub SetJigyoKazei29BNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei29BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei29CNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei29CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei29DNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei29DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for JigyoKazei30A.
        ''' </summary>
        Public Function IsJigyoKazei30ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei30AColumn)
        End Function
        
        Public Sub SetJigyoKazei30ANull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei30AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei30BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei30BColumn)
        End Function
        
        Public Sub SetJigyoKazei30BNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei30BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei30CNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei30CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei30DNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei30DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for JigyoKazei31A; it is the last null test on this row class.
        ''' </summary>
        Public Function IsJigyoKazei31ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei31AColumn)
        End Function
        
        Public Sub SetJigyoKazei31ANull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei31AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei31BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei31BColumn)
        End Function
        
        Public Sub SetJigyoKazei31BNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei31BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei31CNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei31CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei31DNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei31DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears JigyoKazei32A. From here on only setters remain, so the 32 and 33 columns are
        ''' tested through row.IsNull with the table's accessors.
        ''' </summary>
        Public Sub SetJigyoKazei32ANull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei32AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei32BNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei32BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei32CNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei32CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei32DNull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei32DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears JigyoKazei32E. Each helper in the run from 32A to 32E touches only its own
        ''' column.
        ''' </summary>
        Public Sub SetJigyoKazei32ENull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei32EColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears JigyoKazei33A, the one 33 column that has an accessor on the table.
        ''' </summary>
        Public Sub SetJigyoKazei33ANull()
            Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei33AColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    ''' <summary>
    ''' Event data for the handler delegate declared at the top. It pairs the typed row with the
    ''' DataRowAction that describes what happened to it, and both values are fixed when the object
    ''' is built.
    ''' </summary>
    Public Class T_Shz10PerKazeiJigyoRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Set once in the constructor and never reassigned in this class; the Row property exposes
        ''' it.
        ''' </summary>
        Private eventRow As T_Shz10PerKazeiJigyoRow
        
        ''' <summary>
        ''' Set once in the constructor; the Action property exposes it.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Takes both values without checking them. If row is Nothing, the Row property simply
        ''' returns Nothing.
        ''' </summary>
        Public Sub New(ByVal row As T_Shz10PerKazeiJigyoRow, ByVal action As Global.System.Data.DataRowAction)
            ' EventArgs carries no data of its own, so this object's whole state is the two fields
            ' set next.
            MyBase.New
            Me.eventRow = row
            ' Stores the action exactly as passed. For example, a caller reporting a newly
            ' appended row would pass DataRowAction.Add, and one reporting an edited cell would
            ' pass DataRowAction.Change.
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the same row instance passed to the constructor, so changes made through it
        ''' affect the table's row directly.
        ''' </summary>
        Public ReadOnly Property Row() As T_Shz10PerKazeiJigyoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the DataRowAction given at construction. Handlers usually branch on it, for
        ''' example treating Delete differently from Add or Change.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
