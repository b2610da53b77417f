Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ShzNogyoKazeiData
    Inherits Global.System.Data.DataSet

    Partial Public Class T_ShzNogyoKazeiRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Decimal view of column 13C. Each Decimal property here pairs with an N-prefixed Object
        ''' property over the same column. Writing through either one changes what the other
        ''' returns.
        ''' </summary>
        Public Property NogyoKazei13C() As Decimal
            Get
                ' Only InvalidCastException is caught and wrapped. An unknown column name
                ' (ArgumentException) or a deleted row (DeletedRowInaccessibleException) comes out
                ' of the indexer unwrapped, so callers that catch StrongTypingException alone will
                ' not see those.
                Try
                    ' The column is looked up by its current ColumnName on every access, not by a
                    ' stored string. Renaming the DataColumn therefore keeps this accessor
                    ' working, at the cost of a name lookup per call.
                    Return NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei13CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The same message and StrongTypingException wrapping are used by every
                    ' Decimal getter in this row. Keep them alike so callers can handle all
                    ' columns with one catch.
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' A Decimal setter always stores a value, so after it runs the column is no longer
                ' empty. To clear a column, assign DBNull.Value through the matching N-prefixed
                ' property instead. Like any DataRow write, this raises ColumnChanging and
                ' ColumnChanged, and it can move an Unchanged row to Modified.
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei13CColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw view of column 14A. It returns whatever the row holds, including DBNull.Value, with
        ''' no conversion. Use this form when an empty cell must be told apart from a stored amount.
        ''' </summary>
        Public Property NNogyoKazei14A() As Object
            Get
                ' No Try block is needed here because no cast happens. The caller receives the
                ' stored object as is and must handle DBNull itself.
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei14AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' The value is handed to the DataRow indexer unchanged. A value that cannot be
                ' converted to the column's DataType makes the indexer throw ArgumentException,
                ' and a read-only column makes it throw ReadOnlyException. Neither is caught here.
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei14AColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of the same column that NNogyoKazei14A exposes as Object. The two must keep
        ''' naming the same column object, or reads and writes through them will drift apart.
        ''' </summary>
        Public Property NogyoKazei14A() As Decimal
            Get
                ' The Try covers the indexer read and the NDec call together, so an
                ' InvalidCastException from either step lands in the same Catch and cannot be told
                ' apart by exception type alone.
                Try
                    ' The raw value passes through NullReplace.NDec before it is returned. Only a
                    ' cast failure inside that path is turned into a StrongTypingException.
                    Return NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei14AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Passing e as the inner exception keeps the first cast failure and its stack
                    ' trace. Because the outer message is shared, that stack trace is where a
                    ' caller finds which property and which stored value failed.
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' This writes the same cell that NNogyoKazei14A returns. Setting 1500 here means
                ' the raw getter returns 1500 as the column's stored type, not DBNull.
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei14AColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' This is the raw Object pair for column 14C and follows the same rules as NNogyoKazei14A.
        ''' </summary>
        Public Property NNogyoKazei14C() As Object
            Get
                ' After NogyoKazei14C = 300, this returns the stored 300 boxed as Object. After
                ' NNogyoKazei14C = DBNull.Value, it returns DBNull.Value, which callers can test
                ' with IsDBNull or with Is DBNull.Value.
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei14CColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' If the column is declared with AllowDBNull set to False, assigning DBNull.Value
                ' here makes the DataRow throw NoNullAllowedException. Whether a cell can be
                ' cleared through this setter therefore depends on the column's schema, not on
                ' this property.
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei14CColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' This is the Decimal pair for column 14C. It shares its cell with NNogyoKazei14C.
        ''' </summary>
        Public Property NogyoKazei14C() As Decimal
            Get
                ' The 14C getter reads the shared cell again on every call. Two reads can differ
                ' if a write lands in between, so read once into a local when the value is used
                ' several times.
                Try
                    ' Between BeginEdit and EndEdit the DataRow indexer reads the proposed
                    ' version. A value just written through either 14C property is therefore seen
                    ' here before the edit is committed.
                    Return NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei14CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Nothing in this exception names 14C. Code that reports errors per column
                    ' must track which property it called.
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' The Decimal is boxed and passed to the indexer, which converts it to the
                ' column's DataType. If that conversion fails, the indexer's exception surfaces
                ' here unwrapped.
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei14CColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' From here on, each column suffix has an N-prefixed Object property followed by its
        ''' Decimal property. Both address the table column with the same suffix.
        ''' </summary>
        Public Property NNogyoKazei15A() As Object
            Get
                ' Every accessor reaches the cell through the field tableT_ShzNogyoKazei. That
                ' field must be set before any property runs, or the member access throws
                ' NullReferenceException, which no getter here catches.
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei15AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' After AcceptChanges, a later RejectChanges restores the original value of this
                ' cell. Both 15A properties then return the restored value, because they share one
                ' storage slot.
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei15AColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' A Decimal cannot hold DBNull, so code that must know whether 15A was ever filled has to
        ''' read NNogyoKazei15A rather than this property.
        ''' </summary>
        Public Property NogyoKazei15A() As Decimal
            Get
                Try
                    ' The value returned for an empty 15A cell is decided entirely by
                    ' NullReplace.NDec, not by this row class. Check that helper before relying on
                    ' a particular number for empty cells.
                    Return NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei15AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Writing 0 here stores 0, which is not the same as an empty cell. NNogyoKazei15A
                ' then returns 0 instead of DBNull.Value.
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei15AColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The raw 15C getter returns only the row's default version. Reading the value as it was
        ''' before an edit needs the DataRow indexer with DataRowVersion.Original, which no property
        ''' here offers.
        ''' </summary>
        Public Property NNogyoKazei15C() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei15CColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' A ColumnChanging handler on the table can replace e.ProposedValue. If a handler
                ' turns 500 into 0, the cell holds 0 and both 15C getters report 0, not the value
                ' passed in.
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei15CColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Like every Decimal getter in this row, 15C can throw exceptions other than
        ''' StrongTypingException. Callers that must never fail on a read need a broader catch or a
        ''' check through the raw property first.
        ''' </summary>
        Public Property NogyoKazei15C() As Decimal
            Get
                Try
                    ' The Decimal result is a copy. Changing the returned number does not touch
                    ' the row, so every update must go back through one of the 15C setters.
                    Return NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei15CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' A handler that throws from ColumnChanging aborts this assignment. The exception
                ' propagates to the caller of the setter, and the cell keeps its previous value.
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei15CColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The 16 group declares 16A and 16C pairs here and no 16B pair. Code that walks suffixes
        ''' A, B and C for every number must skip the ones that are absent.
        ''' </summary>
        Public Property NNogyoKazei16A() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei16AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' DataSet writes are not synchronized. Concurrent assignments to these properties
                ' from several threads need outside locking, even though each property touches a
                ' single cell.
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei16AColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei16A() As Decimal
            Get
                Try
                    ' The cell is read through the current version; a row with no current version,
                    ' such as a freshly deleted one, fails in the indexer before NDec runs.
                    Return NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei16AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' If the table has a unique constraint that includes 16A, a duplicate value makes
                ' the DataRow throw ConstraintException from this setter. Whether such a
                ' constraint exists is set by the table's schema.
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei16AColumn.ColumnName) = value
            End Set
        End Property

        Public Property NNogyoKazei16C() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei16CColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Assigning through the raw 16C setter bypasses any Decimal typing. A string or
                ' other object reaches the column's own conversion, so errors appear only at run
                ' time.
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei16CColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei16C() As Decimal
            Get
                Try
                    ' This read only goes through the indexer and NDec. Bound controls and other
                    ' listeners are not notified of reads, only of writes.
                    Return NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei16CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Controls bound to this table observe the ColumnChanged event raised by this
                ' write. The 16C cell shown on screen updates whichever of the two properties
                ' performed the assignment.
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei16CColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The 17 group declares all three suffixes, A, B and C, each as a raw Object property
        ''' followed by its Decimal property.
        ''' </summary>
        Public Property NNogyoKazei17A() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei17AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei17AColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei17A() As Decimal
            Get
                Try
                    ' After Table.Rows.Remove detaches the row, the indexer here throws
                    ' RowNotInTableException. That exception is not an InvalidCastException, so it
                    ' passes through unwrapped.
                    Return NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei17AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' NogyoKazei17A = 1234.5 stores 1234.5. NNogyoKazei17A then returns that value
                ' converted to the column's DataType, and the Decimal getter returns whatever NDec
                ' makes of it.
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei17AColumn.ColumnName) = value
            End Set
        End Property

        Public Property NNogyoKazei17B() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei17BColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' The 17B raw setter leaves the cell as given. To test for an empty cell without
                ' exceptions, read NNogyoKazei17B and compare it with DBNull.Value, or call IsNull
                ' on the column.
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei17BColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei17B() As Decimal
            Get
                Try
                    ' The getter has no side effects on the row. Reading 17B never changes
                    ' RowState and never raises column events.
                    Return NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei17BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' A write changes RowState from Unchanged to Modified. The row then appears in
                ' GetChanges until AcceptChanges runs, whichever 17B property made the write.
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei17BColumn.ColumnName) = value
            End Set
        End Property

        Public Property NNogyoKazei17C() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei17CColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' 17C is the last raw property of the 17 group. Its value sits beside 17A and 17B
                ' in the same row but is stored and validated on its own.
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei17CColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei17C() As Decimal
            Get
                Try
                    ' The same wrapping as the other Decimal getters applies. A failure in 17C
                    ' leaves the other columns readable.
                    Return NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei17CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Only this cell is written. No other NogyoKazei column is recalculated or cleared
                ' when 17C changes.
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei17CColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The 18 group declares 18A and 18C pairs here, with no 18B pair in this row.
        ''' </summary>
        Public Property NNogyoKazei18A() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei18AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei18AColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei18A() As Decimal
            Get
                Try
                    ' A null table field, an unknown column name or a deleted row each raise their
                    ' own exception here before the Catch is consulted.
                    Return NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei18AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' The 18A write is immediate unless the row is inside BeginEdit. In that case it
                ' stays a proposed value until EndEdit commits it or CancelEdit drops it.
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei18AColumn.ColumnName) = value
            End Set
        End Property

        Public Property NNogyoKazei18C() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei18CColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' CancelEdit discards a proposed 18C value set here. Both 18C getters then return
                ' the value the cell held before BeginEdit.
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei18CColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei18C() As Decimal
            Get
                Try
                    ' This getter converts on each call and caches nothing, so it always reflects
                    ' the latest write to the 18C cell.
                    Return NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei18CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei18CColumn.ColumnName) = value
            End Set
        End Property

        Public Property NNogyoKazei19A() As Object
            Get
                ' The 19 group declares 19A and 19B pairs here, with no 19C pair.
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei19AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei19AColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei19A() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei19AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Catching StrongTypingException around a loop over these getters lets a
                    ' caller skip a bad cell without hiding the first exception, which stays in
                    ' InnerException.
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' The 19A cell is written through the column's current name. Renaming the column
                ' between two writes still targets the same cell.
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei19AColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Column 19B follows the same pairing. Its Decimal getter wraps cast failures exactly like
        ''' the others.
        ''' </summary>
        Public Property NNogyoKazei19B() As Object
            Get
                ' Passing the returned Object straight to Convert.ToDecimal without a DBNull check
                ' fails on an empty 19B cell. The Decimal property or an explicit test is needed.
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei19BColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei19BColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei19B() As Decimal
            Get
                Try
                    ' The 19B getter has the same shape as 19A. A change to the wrapping rule has
                    ' to be made in every Decimal getter so callers keep a single catch.
                    Return NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei19BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Decimal keeps up to 28 significant digits. Any rounding on store comes from the
                ' column's DataType, not from this setter.
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei19BColumn.ColumnName) = value
            End Set
        End Property

        Public Property NNogyoKazei20A() As Object
            Get
                ' The 20 group declares 20A and 20B pairs here, with no 20C pair.
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei20AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei20AColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei20A() As Decimal
            Get
                Try
                    ' The 20A read follows the same path: indexer by name, then NDec, then
                    ' wrapping of cast failures only.
                    Return NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei20AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Setting 20A raises ColumnChanging, then ColumnChanged, in that order, so a
                ' handler on the first event can still reject the value.
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei20AColumn.ColumnName) = value
            End Set
        End Property

        Public Property NNogyoKazei20B() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei20BColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' The raw 20B setter accepts DBNull.Value as the way to mark the cell empty again
                ' after a Decimal write.
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei20BColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei20B() As Decimal
            Get
                Try
                    ' When 20B holds DBNull, the outcome here is whatever NullReplace.NDec does
                    ' with DBNull.
                    Return NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei20BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei20BColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The 21 group declares all three suffixes, A, B and C, like the 17 group.
        ''' </summary>
        Public Property NNogyoKazei21A() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei21AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei21AColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei21A() As Decimal
            Get
                Try
                    ' Reading 21A inside a ColumnChanged handler for 21A returns the value just
                    ' stored, because the event fires after the write.
                    Return NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei21AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Each 21A write is a separate row change. Setting several columns inside one
                ' BeginEdit/EndEdit groups them into one row edit.
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei21AColumn.ColumnName) = value
            End Set
        End Property

        Public Property NNogyoKazei21B() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei21BColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' The raw 21B setter does not compare old and new values. Callers that want to
                ' avoid needless change events must compare first.
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei21BColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei21B() As Decimal
            Get
                Try
                    ' The 21B getter shares one pattern with 21A and 21C. Only the column property
                    ' on tableT_ShzNogyoKazei differs between them.
                    Return NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei21BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei21BColumn.ColumnName) = value
            End Set
        End Property

        Public Property NNogyoKazei21C() As Object
            Get
                ' The raw 21C getter exposes the cell's stored type directly, so callers can see
                ' whether a value is DBNull or a number before choosing a conversion.
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei21CColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei21CColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei21C() As Decimal
            Get
                Try
                    ' The Decimal result for 21C goes through NDec on every read, with no per-row
                    ' cache, so changes made by other code are picked up at once.
                    Return NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei21CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Writing 21C during a row's Deleted state fails in the indexer, as deleted rows
                ' accept no new values until RejectChanges restores them.
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei21CColumn.ColumnName) = value
            End Set
        End Property

        Public Property NNogyoKazei22A() As Object
            Get
                ' The 22 group declares all three suffixes, A, B and C.
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei22AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei22AColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei22A() As Decimal
            Get
                Try
                    ' The 22A getter follows the same exception rule as the others. Any change to
                    ' it must keep InvalidCastException as the only wrapped type.
                    Return NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei22AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' The 22A write goes through the indexer's type conversion before storage. A
                ' Decimal too large for the column's DataType fails there.
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei22AColumn.ColumnName) = value
            End Set
        End Property

        Public Property NNogyoKazei22B() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei22BColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei22BColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei22B() As Decimal
            Get
                Try
                    ' As with every Decimal getter here, an empty 22B cell is handled by NDec
                    ' alone; this property adds no check of its own.
                    Return NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei22BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei22BColumn.ColumnName) = value
            End Set
        End Property

        Public Property NNogyoKazei22C() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei22CColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' The raw 22C setter is the only way in this pair to store DBNull.Value. The
                ' Decimal setter always stores a number.
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei22CColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei22C() As Decimal
            Get
                Try
                    ' Reading 22C through this getter cannot tell an empty cell from a stored
                    ' amount. NNogyoKazei22C keeps that distinction.
                    Return NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei22CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei22CColumn.ColumnName) = value
            End Set
        End Property

        Public Property NNogyoKazei23A() As Object
            Get
                ' The 23 group declares 23A and 23B pairs here, with no 23C pair.
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei23AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei23AColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei23A() As Decimal
            Get
                Try
                    ' The 23A read takes the same path through the indexer and NDec as every other
                    ' Decimal getter in this row.
                    Return NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei23AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' After 23A is set, NNogyoKazei23A returns the stored number and no longer
                ' DBNull.Value.
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei23AColumn.ColumnName) = value
            End Set
        End Property

        Public Property NNogyoKazei23B() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei23BColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei23BColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei23B() As Decimal
            Get
                Try
                    ' The 23B getter's Catch is reached only for cast failures. Other exceptions
                    ' leave unwrapped.
                    Return NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei23BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei23BColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The 24 group declares all three suffixes, A, B and C.
        ''' </summary>
        Public Property NNogyoKazei24A() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei24AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei24AColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei24A() As Decimal
            Get
                Try
                    ' If NDec accepts the stored 24A value, this returns it without any rounding
                    ' by this class.
                    Return NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei24AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei24AColumn.ColumnName) = value
            End Set
        End Property

        Public Property NNogyoKazei24B() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei24BColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' The raw 24B setter bypasses the Decimal type check but not the column's own
                ' conversion and constraint checks.
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei24BColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei24B() As Decimal
            Get
                Try
                    ' Like the 24A getter, this reads the current version of the 24B cell and
                    ' wraps only cast failures.
                    Return NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei24BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei24BColumn.ColumnName) = value
            End Set
        End Property

        Public Property NNogyoKazei24C() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei24CColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Writing Nothing here hands Nothing to the indexer, and the column decides how to
                ' treat it. Use DBNull.Value to clear the cell explicitly.
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei24CColumn.ColumnName) = value
            End Set
        End Property

        Public Property NogyoKazei24C() As Decimal
            Get
                Try
                    ' The 24C getter keeps the shared message and inner exception, matching every
                    ' other Decimal getter in this row.
                    Return NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei24CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' The 24C write marks the row Modified and is saved only when the owning DataSet's
                ' changes are applied elsewhere.
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei24CColumn.ColumnName) = value
            End Set
        End Property

        Public Property NNogyoKazei25A() As Object
            Get
                ' The 25 group declares 25A and 25B pairs here, with no 25C pair.
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei25AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei25AColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Column 25A follows the same pairing and exception rules as the properties above.
        ''' </summary>
        Public Property NogyoKazei25A() As Decimal
            Get
                Try
                    ' Reading 25A uses the same indexer, NDec and Catch sequence as the rest of
                    ' the row.
                    Return NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei25AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' A 25A write through this setter and one through NNogyoKazei25A have the same
                ' effect on RowState and events.
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei25AColumn.ColumnName) = value
            End Set
        End Property

        Public Property NNogyoKazei25B() As Object
            Get
                ' The raw 25B getter returns DBNull.Value for an empty cell and the stored value
                ' otherwise.
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei25BColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei25BColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Column 25B is the last pair in this row. Adding a column means adding both an N-prefixed
        ''' Object property and a Decimal property over the same table column, keeping the same Try
        ''' and StrongTypingException wrapping.
        ''' </summary>
        Public Property NogyoKazei25B() As Decimal
            Get
                Try
                    ' The 25B getter is the last Decimal getter in this row. Its Try and Catch
                    ' match the others so a single caller-side catch still covers every column.
                    Return NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei25BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Writing 25B stores a number and ends the empty state of the cell. Only the raw
                ' 25B setter can clear it again.
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei25BColumn.ColumnName) = value
            End Set
        End Property


    End Class

End Class
