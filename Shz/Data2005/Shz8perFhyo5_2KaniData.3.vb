Partial Public Class Shz8perFhyo5_2KaniData
    Inherits DataSet

    Partial Public Class T_Shz8perFhyo5_2KaniRow
        Inherits DataRow

        ''' <summary>
        ''' Each Is...Null helper looks its column up by name, so the column object's ColumnName
        ''' must match a column of the row's table. DataRow.IsNull(String) throws an
        ''' ArgumentException for a name the table does not hold. The helper returns True only for
        ''' DBNull, so a stored zero or an empty string counts as a value, not as empty. On a
        ''' deleted row the lookup throws DeletedRowInaccessibleException instead of answering.
        ''' </summary>
        Public Function IsFhyo5_2Kingaku8CNull() As Boolean
            ' The name comes from the column object on each call, but IsNull(String) looks it up
            ' in the table that holds this row, not in the tableT_Shz8perFhyo5_2Kani field. The
            ' field only supplies the name. It must therefore name a column that exists in the
            ' row's own table, which is always so when the field refers to that same table.
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku8CColumn.ColumnName)
        End Function
        ''' <summary>
        ''' Each Set...Null helper writes Convert.DBNull, which is DBNull.Value, so the matching
        ''' Is...Null helper returns True right after it. The write goes through the row indexer and
        ''' is checked like any other assignment. A column with AllowDBNull set to False raises
        ''' NoNullAllowedException, and a read-only column raises ReadOnlyException. The write also
        ''' raises the table's ColumnChanging and ColumnChanged events. It moves an Unchanged row to
        ''' Modified, so a later update sends the cleared column.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku8CNull()
            ' Inside BeginEdit the DBNull goes into the proposed version. The Is helpers read the
            ' default version, which is the proposed one during an edit, so they report True
            ' before EndEdit, and CancelEdit brings the earlier value back.
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku8CColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku8DNull() As Boolean
            ' A cell that answers True here yields DBNull.Value through the row indexer, not
            ' Nothing, so CDec or DirectCast on it throws InvalidCastException. A caller
            ' converting the 8 D amount should test this helper first.
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku8DColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku8DNull()
            ' For a row that was Unchanged before this call, RejectChanges restores the previous D
            ' amount. AcceptChanges instead makes the empty cell the new original value and
            ' returns the row to Unchanged.
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku8DColumn.ColumnName) = Convert.DBNull
        End Sub
        ''' <summary>
        ''' The D amount of 8 has two companion columns, DWariai and DWariaiKbn. Each helper touches
        ''' only its own column, so clearing the amount leaves both companions as they were. Callers
        ''' that want the group empty must call all three Set helpers.
        ''' </summary>
        Public Function IsFhyo5_2Kingaku8DWariaiNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku8DWariaiColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku8DWariaiNull()
            ' Each Set helper is a single assignment, so emptying the D group of 8 takes three
            ' rounds of ColumnChanging and ColumnChanged. A handler that inspects the group sees
            ' it partly cleared between those calls.
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku8DWariaiColumn.ColumnName) = Convert.DBNull
        End Sub
        ''' <summary>
        ''' The Kbn helper sits next to its DWariai helper but clears nothing else. Checking
        ''' IsFhyo5_2Kingaku8DWariaiNull says nothing about this column, and the reverse also holds.
        ''' </summary>
        Public Function IsFhyo5_2Kingaku8DWariaiKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku8DWariaiKbnColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku8DWariaiKbnNull()
            ' A DefaultValue on the column fills a row only when the row is created. This call
            ' writes DBNull even when the column has a default, and the default does not come back
            ' afterwards.
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku8DWariaiKbnColumn.ColumnName) = Convert.DBNull
        End Sub
        ''' <summary>
        ''' Number 9 keeps the layout of 8: A, B, C and D, with DWariai and DWariaiKbn beside D,
        ''' each served by an Is helper and a Set helper built the same way.
        ''' </summary>
        Public Function IsFhyo5_2Kingaku9ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku9AColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku9ANull()
            ' On a row in the Added state the state stays Added, so the empty cell simply becomes
            ' part of the values inserted later rather than a separate change.
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku9AColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku9BNull() As Boolean
            ' The Is helpers only read the row. They raise no events and change no row state, so
            ' they can be called from ColumnChanging or RowChanging handlers without setting off
            ' further events.
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku9BColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku9BNull()
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku9BColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku9CNull() As Boolean
            ' The letters A to D of one number are separate columns, so an empty 9 C says nothing
            ' about 9 A, 9 B or 9 D. Treating a whole number as empty means testing each letter's
            ' helper.
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku9CColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku9CNull()
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku9CColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku9DNull() As Boolean
            ' In a DataView sorted on this column, DBNull orders before every value in ascending
            ' order, so clearing the 9 D amount can move the row to the top of such a view.
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku9DColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku9DNull()
            ' Aggregates in DataTable.Compute, such as Sum, skip DBNull cells, so a cleared 9 D
            ' amount drops out of a total instead of counting as zero.
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku9DColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku9DWariaiNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku9DWariaiColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku9DWariaiNull()
            ' DataSet.WriteXml writes no element for a DBNull column, so an emptied 9 DWariai is
            ' absent from the XML rather than written as zero.
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku9DWariaiColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku9DWariaiKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku9DWariaiKbnColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku9DWariaiKbnNull()
            ' Clearing a Kbn column does not remove an error text set on it with SetColumnError.
            ' HasErrors stays True until the error is cleared with ClearErrors or an empty
            ' SetColumnError.
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku9DWariaiKbnColumn.ColumnName) = Convert.DBNull
        End Sub
        ''' <summary>
        ''' Number 10 repeats the six-column layout of 8 and 9, with the D amount again followed by
        ''' DWariai and DWariaiKbn.
        ''' </summary>
        Public Function IsFhyo5_2Kingaku10ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku10AColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku10ANull()
            ' After this call on an Unchanged row, DataSet.GetChanges and HasChanges pick the row
            ' up, since it is now Modified.
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku10AColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku10BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku10BColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku10BNull()
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku10BColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku10CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku10CColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku10CNull()
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku10CColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku10DNull() As Boolean
            ' The helper also works on a Detached row made by NewRow, because the row already
            ' knows its table. A fresh row's cells are DBNull unless a DefaultValue or
            ' AutoIncrement gave them a value.
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku10DColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku10DNull()
            ' Setting a value on a Deleted row throws DeletedRowInaccessibleException, so a caller
            ' emptying columns across a table must skip rows whose RowState is Deleted.
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku10DColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku10DWariaiNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku10DWariaiColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku10DWariaiNull()
            ' A DataView whose RowFilter tests this column with IS NULL takes the row in after the
            ' call, because the view follows changes to its table's rows.
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku10DWariaiColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku10DWariaiKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku10DWariaiKbnColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku10DWariaiKbnNull()
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku10DWariaiKbnColumn.ColumnName) = Convert.DBNull
        End Sub
        ''' <summary>
        ''' Number 11 is the last here to carry DWariai and DWariaiKbn beside D, and its six columns
        ''' follow the same layout as 8 to 10.
        ''' </summary>
        Public Function IsFhyo5_2Kingaku11ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku11AColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku11ANull()
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku11AColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku11BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku11BColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku11BNull()
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku11BColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku11CNull() As Boolean
            ' Each call looks the name up in the table's column collection again. Code that tests
            ' many rows in a loop pays that lookup every time, even though the column object
            ' itself stays the same.
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku11CColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku11CNull()
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku11CColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku11DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku11DColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku11DNull()
            ' A column given an Expression is read-only, so this call raises ReadOnlyException for
            ' it just as for a column marked ReadOnly.
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku11DColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku11DWariaiNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku11DWariaiColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku11DWariaiNull()
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku11DWariaiColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku11DWariaiKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku11DWariaiKbnColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku11DWariaiKbnNull()
            ' Changing cell values does not add or remove rows, so these Set helpers may run
            ' inside a For Each over the table's Rows collection without breaking the enumeration.
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku11DWariaiKbnColumn.ColumnName) = Convert.DBNull
        End Sub
        ''' <summary>
        ''' From 12 on, D stands alone, with no DWariai or DWariaiKbn helpers beside it.
        ''' </summary>
        Public Function IsFhyo5_2Kingaku12ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku12AColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku12ANull()
            ' Emptying cells never removes the row: a row whose columns are all DBNull stays in
            ' the table and is still counted by Rows.Count.
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku12AColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku12BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku12BColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku12BNull()
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku12BColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku12CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku12CColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku12CNull()
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku12CColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku12DNull() As Boolean
            ' With no companion columns, this helper alone answers whether the D part of 12 is
            ' empty.
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku12DColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku12DNull()
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku12DColumn.ColumnName) = Convert.DBNull
        End Sub
        ''' <summary>
        ''' From 13 the layout changes again, and it holds through 17: A, B and C each have a Kbn
        ''' companion column, while D stands alone.
        ''' </summary>
        Public Function IsFhyo5_2Kingaku13ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku13AColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku13ANull()
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku13AColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku13AKbnNull() As Boolean
            ' An amount and its Kbn are filled separately, so 13 A can hold a value while 13 AKbn
            ' is empty, or the reverse. Code that needs both must test both helpers.
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku13AKbnColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku13AKbnNull()
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku13AKbnColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku13BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku13BColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku13BNull()
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku13BColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku13BKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku13BKbnColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku13BKbnNull()
            ' The order of clears within a group does not change the final data, since each helper
            ' writes only its own column, but ColumnChanged handlers see the changes in call
            ' order.
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku13BKbnColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku13CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku13CColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku13CNull()
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku13CColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku13CKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku13CKbnColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku13CKbnNull()
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku13CKbnColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku13DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku13DColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku13DNull()
            ' Like 12 D, the 13 D amount has no Kbn column, so clearing it leaves the Kbn columns
            ' of A, B and C as they were.
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku13DColumn.ColumnName) = Convert.DBNull
        End Sub
        ''' <summary>
        ''' Number 14 follows 13 exactly: A, B and C each paired with a Kbn column, then D alone.
        ''' </summary>
        Public Function IsFhyo5_2Kingaku14ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku14AColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku14ANull()
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku14AColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku14AKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku14AKbnColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku14AKbnNull()
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku14AKbnColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku14BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku14BColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku14BNull()
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku14BColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku14BKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku14BKbnColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku14BKbnNull()
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku14BKbnColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku14CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku14CColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku14CNull()
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku14CColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku14CKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku14CKbnColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku14CKbnNull()
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku14CKbnColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku14DNull() As Boolean
            ' The Is helpers answer for one row only. To learn whether any row of the table still
            ' holds a 14 D amount, a caller has to test each row in turn.
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku14DColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku14DNull()
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku14DColumn.ColumnName) = Convert.DBNull
        End Sub
        ''' <summary>
        ''' Numbers 15, 16 and 17 repeat the pattern of 13 and 14, so the same rules about Kbn
        ''' companions apply to each of them.
        ''' </summary>
        Public Function IsFhyo5_2Kingaku15ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku15AColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku15ANull()
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku15AColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku15AKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku15AKbnColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku15AKbnNull()
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku15AKbnColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku15BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku15BColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku15BNull()
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku15BColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku15BKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku15BKbnColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku15BKbnNull()
            ' A ColumnChanging handler may replace ProposedValue in its event arguments. When it
            ' swaps the DBNull for another value, that value is stored instead, and the matching
            ' Is helper then returns False.
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku15BKbnColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku15CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku15CColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku15CNull()
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku15CColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku15CKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku15CKbnColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku15CKbnNull()
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku15CKbnColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku15DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku15DColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku15DNull()
            ' Writes through these Set helpers change shared table state, and DataSet does not
            ' synchronize writes, so concurrent writers on one DataSet need their own locking.
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku15DColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku16ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku16AColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku16ANull()
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku16AColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku16AKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku16AKbnColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku16AKbnNull()
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku16AKbnColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku16BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku16BColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku16BNull()
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku16BColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku16BKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku16BKbnColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku16BKbnNull()
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku16BKbnColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku16CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku16CColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku16CNull()
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku16CColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku16CKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku16CKbnColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku16CKbnNull()
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku16CKbnColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku16DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku16DColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku16DNull()
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku16DColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku17ANull() As Boolean
            ' The Kbn helpers take the same path as the amount helpers. A Kbn column with
            ' AllowDBNull set to False therefore throws from its Set helper, even when the amount
            ' beside it accepts DBNull.
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku17AColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku17ANull()
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku17AColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku17AKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku17AKbnColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku17AKbnNull()
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku17AKbnColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku17BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku17BColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku17BNull()
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku17BColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku17BKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku17BKbnColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku17BKbnNull()
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku17BKbnColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku17CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku17CColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku17CNull()
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku17CColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku17CKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku17CKbnColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku17CKbnNull()
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku17CKbnColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku17DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku17DColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku17DNull()
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku17DColumn.ColumnName) = Convert.DBNull
        End Sub
        ''' <summary>
        ''' Number 18 opens with the same A and AKbn pair as 13 to 17.
        ''' </summary>
        Public Function IsFhyo5_2Kingaku18ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku18AColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku18ANull()
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku18AColumn.ColumnName) = Convert.DBNull
        End Sub
        Public Function IsFhyo5_2Kingaku18AKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku18AKbnColumn.ColumnName)
        End Function
        Public Sub SetFhyo5_2Kingaku18AKbnNull()
            ' Like every Set helper, this one writes DBNull to its own column only and leaves 18 A
            ' as it was.
            Me.Item(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku18AKbnColumn.ColumnName) = Convert.DBNull
        End Sub
    End Class

End Class
