Option Strict Off
Imports Jalnorex.Ixvorio.Framework.Library
Partial Public Class ShzJigyoKazeiData
    Inherits DataSet
    
    Partial Public Class T_ShzJigyoKazeiRow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed accessor pair for the 26B amount. Both accessors fetch the column object from
        ''' tableT_ShzJigyoKazei and index the row by its current ColumnName, so a rename made on
        ''' the table's column is still found, and the name lookup is repeated on every get and set.
        ''' </summary>
        Public Property JigyoKazei26B() As Decimal
            Get
                Try 
                    ' The stored value is read by column name and passed through NullReplace.NDec.
                    ' The catch runs only if an InvalidCastException escapes that call. It is
                    ' rethrown as StrongTypingException with the original kept as InnerException.
                    Return NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei26BColumn.ColumnName))
                Catch e As InvalidCastException
                    ' The message text is fixed. Only the exception type and InnerException carry
                    ' the cause, so callers should not parse the wording.
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                ' A Decimal can never be DBNull, so this setter cannot clear the column. Emptying
                ' it again needs a DBNull assignment through the row indexer or an N-prefixed
                ' property.
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei26BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The N-prefixed properties give raw access. The getter returns whatever the row holds,
        ''' including DBNull.Value, and the setter accepts any object. ADO.NET converts the value to
        ''' the column's DataType on assignment and throws ArgumentException if it cannot. Writing
        ''' DBNull to a column that does not allow nulls throws NoNullAllowedException.
        ''' </summary>
        Public Property NJigyoKazei26C() As Object
            Get
                ' An empty column comes back as DBNull.Value, not Nothing. Compare with
                ' DBNull.Value to detect it.
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei26CColumn.ColumnName)
            End Get
            Set
                ' The value reaches the row without passing through NullReplace, which makes this
                ' the path for storing DBNull.Value in 26C. A column marked ReadOnly, which
                ' includes one defined by an Expression, rejects the write with ReadOnlyException.
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei26CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull column and a stored amount both pass through NullReplace.NDec. The Decimal
        ''' result alone does not show whether the column was ever set, so use NJigyoKazei26C when
        ''' that distinction matters.
        ''' </summary>
        Public Property JigyoKazei26C() As Decimal
            Get
                ' Only InvalidCastException is translated below. Reading a row that has been
                ' deleted raises DeletedRowInaccessibleException, which passes through unwrapped,
                ' so code walking a table that holds deleted rows should skip them by RowState
                ' before calling these getters.
                Try 
                    ' Example: after JigyoKazei26C = 250D the row holds 250 and NullReplace.NDec
                    ' receives that boxed amount; after NJigyoKazei26C = DBNull.Value the same
                    ' call receives DBNull instead, and the caller sees only the Decimal the
                    ' helper returns.
                    Return NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei26CColumn.ColumnName))
                Catch e As InvalidCastException
                    ' Every typed getter in this class throws with this same text, so when several
                    ' properties are read in one block the stack trace and the InnerException, not
                    ' the message, show which column failed.
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                ' Assignment raises ColumnChanging and ColumnChanged and turns an attached
                ' Unchanged row into Modified, while an Added row stays Added. Between BeginEdit
                ' and EndEdit the value is only proposed, and CancelEdit discards it.
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei26CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to the 27 name. A name is cleared by assigning DBNull.Value here, because the
        ''' typed JigyoKazeiName27 setter only accepts a String.
        ''' </summary>
        Public Property NJigyoKazeiName27() As Object
            Get
                ' The stored object comes back unchanged, so the caller gets a String only if the
                ' column holds one, DBNull.Value when it is empty, and must cast the result
                ' itself.
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazeiName27Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazeiName27Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazeiName27() As String
            Get
                Try 
                    ' Names follow the same rule as the amounts. NJigyoKazeiName27 is the way to
                    ' tell an empty column from a stored string.
                    Return NullReplace.NStr(Me(Me.tableT_ShzJigyoKazei.JigyoKazeiName27Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                ' When the column sets MaxLength, a longer string makes this assignment throw
                ' ArgumentException and the stored name stays as it was. Any stored string counts
                ' as a value, so IsNull on this column is False after the write until DBNull goes
                ' in through NJigyoKazeiName27.
                Me(Me.tableT_ShzJigyoKazei.JigyoKazeiName27Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Example: after JigyoKazei27A = 1200D this property returns the stored 1200 in the
        ''' column's DataType, and after NJigyoKazei27A = DBNull.Value it returns DBNull.Value, the
        ''' one state the Decimal getter cannot show.
        ''' </summary>
        Public Property NJigyoKazei27A() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei27AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei27AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal has no Nothing state, so this getter cannot report an empty 27A column. Code
        ''' that adds the A, B and C amounts of a group through the typed getters folds empty
        ''' columns into whatever NullReplace.NDec returns for DBNull.
        ''' </summary>
        Public Property JigyoKazei27A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei27AColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                ' This setter and NJigyoKazei27A write the same column, so the later write wins
                ' whichever accessor made it.
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei27AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NJigyoKazei27B() As Object
            Get
                ' While the row is inside BeginEdit, this returns the proposed 27B value rather
                ' than the last committed one, because the indexer by name reads the default row
                ' version.
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei27BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei27BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei27B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei27BColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                ' Integer and Long arguments widen to Decimal at the call site, so JigyoKazei27B =
                ' 3 stores the Decimal 3 before any conversion to the column's DataType.
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei27BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NJigyoKazei27C() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei27CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei27CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei27C() As Decimal
            Get
                ' NullReplace.NDec receives the boxed object exactly as stored. Converting it to
                ' Decimal and choosing a result for DBNull is left to that helper, so a change
                ' there changes every amount getter in this class at once.
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei27CColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                ' RejectChanges on the row restores the value held at the last AcceptChanges, so
                ' an amount written here can be undone until changes are accepted; on a row still
                ' in the Added state RejectChanges removes the row instead.
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei27CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NJigyoKazeiName28() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazeiName28Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazeiName28Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazeiName28() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzJigyoKazei.JigyoKazeiName28Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                ' If the table enforces a UniqueConstraint over this column, a duplicate name
                ' throws ConstraintException here, or at EndEdit when the row is being edited.
                Me(Me.tableT_ShzJigyoKazei.JigyoKazeiName28Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NJigyoKazei28A() As Object
            Get
                ' The 28 group repeats the 27 layout: for each of A, B and C a raw Object property
                ' followed by a typed Decimal one, with the same null handling.
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei28AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei28AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed 28A amount, read and written by the same pattern as 26B: column object from
        ''' tableT_ShzJigyoKazei, lookup by ColumnName, NullReplace.NDec on read.
        ''' </summary>
        Public Property JigyoKazei28A() As Decimal
            Get
                Try 
                    ' An ArgumentException from a column name the row cannot find is not caught
                    ' either and reaches the caller unwrapped.
                    Return NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei28AColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei28AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NJigyoKazei28B() As Object
            Get
                ' DBNull.Value here means the column is empty right now, whether it was loaded
                ' that way, never written or cleared; a DefaultValue on the column can fill it
                ' when the row is created.
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei28BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei28BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei28B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei28BColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei28BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NJigyoKazei28C() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei28CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei28CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei28C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei28CColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei28CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NJigyoKazeiName29() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazeiName29Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazeiName29Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazeiName29() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzJigyoKazei.JigyoKazeiName29Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazeiName29Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NJigyoKazei29A() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei29AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei29AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei29A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei29AColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei29AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NJigyoKazei29B() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei29BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei29BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei29B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei29BColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                ' A handler on ColumnChanging can read e.ProposedValue and replace it, so the
                ' value finally stored may differ from the one passed to this setter.
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei29BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NJigyoKazei29C() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei29CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei29CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei29C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei29CColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                ' Assignments made inside a loop over the table's Rows collection do not change
                ' the collection itself, so iterating with For Each while calling these setters is
                ' allowed; removing rows in the same loop is not.
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei29CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NJigyoKazeiName30() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazeiName30Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazeiName30Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazeiName30() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_ShzJigyoKazei.JigyoKazeiName30Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                ' Name setters raise the same change events as the amount setters, so a
                ' ColumnChanged handler sees the new 30 name already stored on the row.
                Me(Me.tableT_ShzJigyoKazei.JigyoKazeiName30Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NJigyoKazei30A() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei30AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei30AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei30A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei30AColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                ' Setting the same amount that is already stored still passes through the indexer,
                ' so the change events fire and an Unchanged row is marked Modified although the
                ' number did not change.
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei30AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NJigyoKazei30B() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei30BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei30BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei30B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei30BColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei30BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NJigyoKazei30C() As Object
            Get
                ' For a row that has been accepted, this raw getter returns the current 30C; the
                ' value before the latest edit stays reachable with DataRowVersion.Original on the
                ' row indexer until AcceptChanges.
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei30CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei30CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei30C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei30CColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei30CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' From 31 on the accessors come as amount pairs only: each raw Object property is followed
        ''' by its typed Decimal counterpart, with no name accessor between the 31, 32 and 33
        ''' groups.
        ''' </summary>
        Public Property NJigyoKazei31A() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei31AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei31AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei31A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei31AColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                ' This code places no range check on the amounts, so a value such as -500D goes
                ' into the column as given unless a column constraint or an event handler refuses
                ' it.
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei31AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NJigyoKazei31B() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei31BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei31BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei31B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei31BColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei31BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NJigyoKazei31C() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei31CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei31CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei31C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei31CColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei31CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NJigyoKazei32A() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei32AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei32AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei32A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei32AColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei32AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NJigyoKazei32B() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei32BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei32BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei32B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei32BColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei32BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NJigyoKazei32C() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei32CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei32CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei32C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei32CColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei32CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NJigyoKazei33A() As Object
            Get
                Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei33AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei33AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei33A() As Decimal
            Get
                Try 
                    ' After 33A the members move from amounts to the row version and audit
                    ' columns, whose typed getters convert without a NullReplace helper except for
                    ' the user ID.
                    Return NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei33AColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.JigyoKazei33AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This returns DBNull.Value instead of throwing when the row version is empty. It is the
        ''' check to make before calling RowVersion.
        ''' </summary>
        Public Property NRowVersion() As Object
            Get
                ' Returns a Byte() when the column stores one and DBNull.Value when it is empty,
                ' so TypeOf NRowVersion Is Byte() also works as the test before reading
                ' RowVersion.
                Return Me(Me.tableT_ShzJigyoKazei.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    ' CType to Byte() is a plain cast, so a DBNull row version raises
                    ' InvalidCastException here and the caller gets a StrongTypingException.
                    ' Unlike the amount and name getters there is no NullReplace helper and no
                    ' fallback value. Test NRowVersion against DBNull.Value before reading this
                    ' when the column may be empty.
                    Return CType(Me(Me.tableT_ShzJigyoKazei.RowVersionColumn.ColumnName),Byte())
                Catch e As InvalidCastException
                    ' A stored value that is not a Byte() also fails the CType and lands here, so
                    ' this exception does not by itself prove the column was empty.
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                ' This code checks neither the length nor the content of the array before storing
                ' it; an assigned array replaces the stored row version as a whole.
                Me(Me.tableT_ShzJigyoKazei.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NLastUpdateUserID() As Object
            Get
                ' Raw user ID; unlike LastUpdateUserID it reports an empty column as DBNull.Value
                ' instead of passing it to NullReplace.NStr.
                Return Me(Me.tableT_ShzJigyoKazei.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    ' The user ID goes through NullReplace.NStr while LastUpdateTime below uses a
                    ' direct CType. The two audit getters therefore behave differently when their
                    ' column is DBNull, and code reading both must handle that difference.
                    Return NullReplace.NStr(Me(Me.tableT_ShzJigyoKazei.LastUpdateUserIDColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                ' A write here leaves LastUpdateTime untouched; the two audit columns change
                ' independently, so updating one without the other leaves them out of step.
                Me(Me.tableT_ShzJigyoKazei.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the raw counterpart of LastUpdateTime. It returns DBNull.Value for an empty
        ''' column where the typed getter would throw.
        ''' </summary>
        Public Property NLastUpdateTime() As Object
            Get
                ' Returns a Date when the column holds one, so checking TypeOf NLastUpdateTime Is
                ' Date before reading LastUpdateTime avoids the DBNull exception.
                Return Me(Me.tableT_ShzJigyoKazei.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzJigyoKazei.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    ' This converts with CType and no NullReplace helper. VB cannot convert DBNull
                    ' to Date, so an empty column makes this getter throw StrongTypingException
                    ' rather than return a default Date. Date is a value type, so there is also no
                    ' Nothing result to signal "unset". Check NLastUpdateTime first.
                    Return CType(Me(Me.tableT_ShzJigyoKazei.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As InvalidCastException
                    ' Any InvalidCastException from the conversion arrives here with the same
                    ' fixed message, so the message alone does not show which cause applied;
                    ' NLastUpdateTime reveals the stored value.
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                ' Date is a value type, so this setter always stores a date; an uninitialised Date
                ' variable writes 1/1/0001 00:00:00 rather than leaving the column empty.
                Me(Me.tableT_ShzJigyoKazei.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is a named null test for the 1A column. For columns without such a helper, compare
        ''' the N-prefixed property with DBNull.Value or call IsNull with the column name.
        ''' </summary>
        Public Function IsJigyoKazei1ANull() As Boolean
            ' IsNull looks the column up by name and reads its current value: True right after
            ' SetJigyoKazei1ANull on the same row, False once any value, zero included, has been
            ' stored.
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei1AColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clears 1A by writing DBNull. The write counts as an edit like any other assignment:
        ''' ColumnChanging fires first, where a throwing handler stops it, and an Unchanged row
        ''' becomes Modified.
        ''' </summary>
        Public Sub SetJigyoKazei1ANull()
            ' System.Convert.DBNull is the same object as DBNull.Value. Assigning it fails with
            ' NoNullAllowedException when the column's AllowDBNull is False.
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei1AColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
