' Adds null-handling members to the typed row class of a DataSet, as Is...Null functions and
' Set...Null subs for the columns of the T_ShzJigyoKazei table. Every member finds its column by
' reading ColumnName from the matching column property on the row's table reference. It then calls
' a standard DataRow member by that name: IsNull(String) for a check, or the default indexer to
' store System.Convert.DBNull. The only state they share is the row's own stored values. So after
' a Set...Null call, the paired Is...Null returns True until another value is written, the edit is
' cancelled or the changes are rejected.
Partial Public Class ShzJigyoKazeiData
    Inherits DataSet
    
    Partial Public Class T_ShzJigyoKazeiRow
        Inherits DataRow
        
        ''' <summary>
        ''' Calls DataRow.IsNull(String), which resolves the name to a column of the row's table and
        ''' tests the cell's Default version for DBNull. Only DBNull counts, so a stored 0 or empty
        ''' string gives False. For example, with 0 in the cell this returns False, and after
        ''' SetJigyoKazei1BNull it returns True.
        ''' </summary>
        Public Function IsJigyoKazei1BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei1BColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Stores DBNull through the row's string indexer. Outside an edit block this commits at
        ''' once. An Unchanged row becomes Modified and keeps the old value as its Original version
        ''' until AcceptChanges. An Added row stays Added, and a Detached row stays Detached.
        ''' </summary>
        Public Sub SetJigyoKazei1BNull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei1BColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The column name is read from the column object on every call, so renaming that column
        ''' through ColumnName does not break this lookup. A name the table cannot resolve makes
        ''' IsNull throw ArgumentException.
        ''' </summary>
        Public Function IsJigyoKazei1CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei1CColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' The indexer raises the table's ColumnChanging event with DBNull as the proposed value
        ''' before storing it, and ColumnChanged after. A handler that throws in ColumnChanging
        ''' therefore stops the write.
        ''' </summary>
        Public Sub SetJigyoKazei1CNull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei1CColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Worked example: a cell holding 1500 gives False. After SetJigyoKazei2ANull it gives
        ''' True. Assigning 0 afterwards gives False again, because zero is a value and not DBNull.
        ''' </summary>
        Public Function IsJigyoKazei2ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei2AColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' If the column has AllowDBNull set to False, for instance because it belongs to the
        ''' table's PrimaryKey, this write is refused with NoNullAllowedException.
        ''' </summary>
        Public Sub SetJigyoKazei2ANull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei2AColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Inside BeginEdit the Default version is the Proposed one. So this reports a pending
        ''' SetJigyoKazei3ANull at once, before EndEdit, and after CancelEdit it reports on the
        ''' earlier value again.
        ''' </summary>
        Public Function IsJigyoKazei3ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei3AColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Between BeginEdit and EndEdit the DBNull stays a proposed value. Constraint checks wait
        ''' until EndEdit, and CancelEdit discards the write.
        ''' </summary>
        Public Sub SetJigyoKazei3ANull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei3AColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' On a row whose RowState is Deleted this throws DeletedRowInaccessibleException instead
        ''' of returning. Loops over a table that still holds deleted rows must test RowState before
        ''' calling it.
        ''' </summary>
        Public Function IsJigyoKazei3BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei3BColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' A Deleted row refuses the write with DeletedRowInaccessibleException. A row made by
        ''' NewRow but not yet added accepts it, and the DBNull stays in the cell when the row is
        ''' later added.
        ''' </summary>
        Public Sub SetJigyoKazei3BNull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei3BColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A new row from NewRow starts each cell at its column's DefaultValue. That is DBNull
        ''' unless a DefaultValue was set, so on such a row this returns True until a value is
        ''' assigned.
        ''' </summary>
        Public Function IsJigyoKazei3CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei3CColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' RejectChanges undoes this write by restoring the Original value on a Modified row.
        ''' AcceptChanges makes it permanent, after which DBNull is the Original value too.
        ''' </summary>
        Public Sub SetJigyoKazei3CNull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei3CColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei4ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei4AColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' A column marked ReadOnly, which includes any column defined by an Expression, rejects
        ''' this write with ReadOnlyException.
        ''' </summary>
        Public Sub SetJigyoKazei4ANull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei4AColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei5ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei5AColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' After this write on an Unchanged row, GetChanges returns the row and
        ''' HasVersion(DataRowVersion.Original) is True. The previous value can still be read with
        ''' the indexer overload that takes DataRowVersion.Original.
        ''' </summary>
        Public Sub SetJigyoKazei5ANull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei5AColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei6ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei6AColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei6ANull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei6AColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reading has no side effects. It changes neither RowState nor any version of the row, and
        ''' raises no events.
        ''' </summary>
        Public Function IsJigyoKazei7ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei7AColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' DataSet and DataRow are not synchronized for writes. Calling this while another thread
        ''' reads or writes the same table needs outside locking.
        ''' </summary>
        Public Sub SetJigyoKazei7ANull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei7AColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei8ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei8AColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei8ANull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei8AColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Call this before converting the cell to a number. CInt or CDec on a DBNull cell throws
        ''' InvalidCastException, while this check answers without converting.
        ''' </summary>
        Public Function IsJigyoKazei8BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei8BColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Storing DBNull in a cell that already holds DBNull still passes through the indexer, so
        ''' ColumnChanging and ColumnChanged are raised again.
        ''' </summary>
        Public Sub SetJigyoKazei8BNull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei8BColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsNull(String) reads the Default version, so on a Modified row this reports on the
        ''' current value. Testing the Original value needs the IsNull overload that takes a
        ''' DataColumn and DataRowVersion.Original.
        ''' </summary>
        Public Function IsJigyoKazei8CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei8CColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' On a row in the Added state the write leaves RowState at Added. A later RejectChanges
        ''' removes the whole row rather than restoring this cell.
        ''' </summary>
        Public Sub SetJigyoKazei8CNull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei8CColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei9ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei9AColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei9ANull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei9AColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei9BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei9BColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei9BNull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei9BColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei9CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei9CColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei9CNull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei9CColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The result does not depend on the column's DataType. Any stored value other than DBNull,
        ''' including False or DateTime.MinValue, gives False.
        ''' </summary>
        Public Function IsJigyoKazei10ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei10AColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei10ANull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei10AColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei10CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei10CColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Once the row is in a table and no edit block is open, the write also raises RowChanging
        ''' and RowChanged with DataRowAction.Change.
        ''' </summary>
        Public Sub SetJigyoKazei10CNull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei10CColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei11ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei11AColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei11ANull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei11AColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei11BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei11BColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei11BNull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei11BColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei11CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei11CColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei11CNull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei11CColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' System.Convert.DBNull is the same object as DBNull.Value, so testing the cell with Is
        ''' DBNull.Value gives the same answer as this check. Comparing the cell with Nothing does
        ''' not, because DBNull.Value is a real object.
        ''' </summary>
        Public Function IsJigyoKazei12ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei12AColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei12ANull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei12AColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei12BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei12BColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei12BNull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei12BColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei12CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei12CColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei12CNull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei12CColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A DataView whose RowFilter tests this column with IS NULL uses the same DBNull test. The
        ''' rows for which this returns True are the ones such a view keeps.
        ''' </summary>
        Public Function IsJigyoKazei13ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei13AColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei13ANull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei13AColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei13BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei13BColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei13BNull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei13BColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei13CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei13CColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei13CNull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei13CColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei14ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei14AColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Aggregate expressions skip DBNull cells. With this column holding 100, DBNull and 50 in
        ''' three rows, a Sum over it in DataTable.Compute gives 150. Storing 0 instead of DBNull
        ''' keeps the sum at 150 but makes the paired check return False.
        ''' </summary>
        Public Sub SetJigyoKazei14ANull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei14AColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei14BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei14BColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei14BNull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei14BColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei14CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei14CColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei14CNull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei14CColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei15ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei15AColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei15ANull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei15AColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei15BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei15BColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei15BNull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei15BColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei16ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei16AColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei16ANull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei16AColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei16CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei16CColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei16CNull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei16CColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei17ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei17AColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei17ANull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei17AColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei17CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei17CColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei17CNull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei17CColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei18ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei18AColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' When the DataSet is written with WriteXml, a DBNull cell is left out of the row's
        ''' element. ReadXml turns a missing element back into DBNull, so this value survives an XML
        ''' round trip.
        ''' </summary>
        Public Sub SetJigyoKazei18ANull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei18AColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei18BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei18BColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei18BNull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei18BColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei19ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei19AColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei19ANull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei19AColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei19BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei19BColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei19BNull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei19BColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei19CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei19CColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei19CNull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei19CColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Worked example across rows: for three rows holding 20, DBNull and 0 in this column, the
        ''' calls return False, True and False in that order.
        ''' </summary>
        Public Function IsJigyoKazei20ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei20AColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei20ANull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei20AColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei20BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei20BColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei20BNull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei20BColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei20CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei20CColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei20CNull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei20CColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei21ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei21AColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei21ANull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei21AColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei21BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei21BColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei21BNull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei21BColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei21CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei21CColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei21CNull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei21CColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei22ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei22AColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei22ANull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei22AColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei22BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei22BColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei22BNull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei22BColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei23ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei23AColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei23ANull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei23AColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei23BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei23BColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei23BNull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei23BColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei23CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei23CColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei23CNull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei23CColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei24ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei24AColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei24ANull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei24AColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei24BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei24BColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei24BNull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei24BColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This column goes through the same IsNull path as the numbered ones. Since the test
        ''' ignores DataType, a text cell holding an empty string still gives False here.
        ''' </summary>
        Public Function IsJigyoKazeiName25Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazeiName25Column.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clearing this column with DBNull is different from storing an empty string. Only DBNull
        ''' makes IsJigyoKazeiName25Null return True.
        ''' </summary>
        Public Sub SetJigyoKazeiName25Null()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazeiName25Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei25ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei25AColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei25ANull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei25AColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei25BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei25BColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei25BNull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei25BColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei25CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei25CColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei25CNull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei25CColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazeiName26Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazeiName26Column.ColumnName)
        End Function
        
        Public Sub SetJigyoKazeiName26Null()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazeiName26Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei26ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei26AColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei26ANull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei26AColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei26BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei26BColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei26BNull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei26BColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei26CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei26CColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei26CNull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei26CColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Like its neighbours, this resolves the column by name on every call. Swapping the
        ''' table's column property for another column object changes which cell is tested.
        ''' </summary>
        Public Function IsJigyoKazeiName27Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazeiName27Column.ColumnName)
        End Function
        
        Public Sub SetJigyoKazeiName27Null()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazeiName27Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei27ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei27AColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei27ANull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei27AColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei27BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei27BColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei27BNull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei27BColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei27CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei27CColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei27CNull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei27CColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazeiName28Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazeiName28Column.ColumnName)
        End Function
        
        Public Sub SetJigyoKazeiName28Null()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazeiName28Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei28ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei28AColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei28ANull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei28AColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei28BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei28BColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei28BNull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei28BColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei28CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei28CColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei28CNull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei28CColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazeiName29Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazeiName29Column.ColumnName)
        End Function
        
        Public Sub SetJigyoKazeiName29Null()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazeiName29Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei29ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei29AColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' The write goes to the row's current record only. Other rows, and other DataSets that
        ''' copied this row earlier, keep their own values.
        ''' </summary>
        Public Sub SetJigyoKazei29ANull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei29AColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei29BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei29BColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei29BNull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei29BColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei29CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei29CColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei29CNull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei29CColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazeiName30Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazeiName30Column.ColumnName)
        End Function
        
        Public Sub SetJigyoKazeiName30Null()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazeiName30Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei30ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei30AColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Used together with AcceptChanges, this write is committed and the row returns to
        ''' Unchanged. Without it, the row remains in the set returned by GetChanges.
        ''' </summary>
        Public Sub SetJigyoKazei30ANull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei30AColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei30BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei30BColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei30BNull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei30BColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Nothing is cached between calls. Each call asks the row again, so the result reflects
        ''' any write made through the indexer by other code, as well as through the Set subs.
        ''' </summary>
        Public Function IsJigyoKazei30CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei30CColumn.ColumnName)
        End Function
        
    End Class
    
End Class
