' Extends a typed DataSet with a nested row class whose properties read and write cells of the
' table held in tableT_Shz8perFhyo2_2Ippan, each cell addressed by its ColumnName through the
' DataRow string indexer. Most amount columns are exposed twice: an N-prefixed Object property
' that returns and stores the raw cell, DBNull included, and a typed property that passes the same
' cell through a NullReplace helper (NDec for Decimal, NBool for the one Boolean flag) before
' returning it. The typed getters turn an InvalidCastException from that helper into a
' StrongTypingException whose Japanese message says the value is DBNull and cannot be read. Both
' members of a pair index one column, so a write through either is seen by the other, and only the
' N-prefixed setters let a caller store DBNull.Value.
Partial Public Class Shz8perFhyo2_2IppanData
    Inherits Global.System.Data.DataSet

    Partial Public Class T_Shz8perFhyo2_2IppanRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Looks its column up by name on every access, so if the column is renamed or dropped from
        ''' the table schema the DataRow indexer throws ArgumentException at run time rather than
        ''' the build failing.
        ''' </summary>
        Public Property Fhyo2_2Kingaku9CKbn() As Boolean
            Get
                ' The Try guards only the conversion of the fetched cell; any other exception from
                ' the indexer, such as DeletedRowInaccessibleException for a deleted row, is not
                ' caught and reaches the caller unchanged.
                Try
                    ' NBool receives the cell as Object, which is DBNull.Value when nothing was
                    ' ever stored; what comes back in that case is decided inside NBool, and this
                    ' getter only translates an InvalidCastException raised there.
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku9CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException is kept as InnerException, so the real
                    ' conversion failure stays visible in a stack trace even though the message
                    ' always names DBNull as the cause.
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' The Boolean is boxed into the cell; DataRow converts it to the column's DataType
                ' on assignment and throws ArgumentException if no conversion exists, and the
                ' table's ColumnChanging and ColumnChanged events fire as part of the write.
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku9CKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for the same column the typed Fhyo2_2Kingaku9D reads, meant for callers
        ''' that must tell an unset cell from a stored amount.
        ''' </summary>
        Public Property NFhyo2_2Kingaku9D() As Object
            Get
                ' Uses the indexer's default row version, so between BeginEdit and EndEdit it
                ' returns the pending proposed value, not the last committed one.
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku9DColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Accepts any object; a value that cannot be converted to the column's DataType,
                ' such as a string that is not a number, makes DataRow throw ArgumentException and
                ' leaves the cell unchanged.
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku9DColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed view of the column behind NFhyo2_2Kingaku9D; writing 1500D through either property
        ''' and then reading the other returns a cell holding 1500, because both use the same
        ''' ColumnName.
        ''' </summary>
        Public Property Fhyo2_2Kingaku9D() As Decimal
            Get
                Try
                    ' NDec gets the untyped cell and its result is returned directly, so whatever
                    ' it does with DBNull is NDec's rule, not something this row class adds.
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku9DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Same wrapping as the flag getter, so one catch of StrongTypingException
                    ' covers failed Boolean and Decimal reads alike.
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' A Decimal can never clear the cell; to put the column back to DBNull the caller
                ' must assign DBNull.Value through NFhyo2_2Kingaku9D instead.
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku9DColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo2_2Kingaku10A() As Object
            Get
                ' Returning Object keeps an unset cell (DBNull.Value) distinct from a stored zero;
                ' comparing the result with DBNull.Value tells the two apart before any cast.
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku10AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Example: copying a cell from another DataRow passes its Object straight in, so
                ' DBNull in the source stays DBNull here instead of being turned into a number
                ' first.
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku10AColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku10A() As Decimal
            Get
                Try
                    ' Same read path as the other typed getters; only NDec stands between the raw
                    ' cell and the Decimal the caller receives.
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku10AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' The value is boxed into the row with no rounding or range check here; any limit
                ' on scale or size comes from the column definition or the DataRow conversion.
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku10AColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo2_2Kingaku10B() As Object
            Get
                ' Paired with Fhyo2_2Kingaku10B; code that must preserve "not entered" across a
                ' save should read and write through this Object property.
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku10BColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Assigning to a row whose RowState is Unchanged marks it Modified, so a later
                ' DataAdapter update sends this row.
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku10BColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku10B() As Decimal
            Get
                Try
                    ' The column-name lookup is repeated on every call, so a loop that reads many
                    ' amounts pays one name lookup per property access.
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku10BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Both setters of a pair reach the same cell, so the last write wins whichever
                ' property made it.
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku10BColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo2_2Kingaku10C() As Object
            Get
                ' Returns the cell exactly as stored; when the row is read before anything is
                ' assigned, the result is the column's DefaultValue, which is DBNull unless the
                ' schema sets another.
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku10CColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku10CColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku10C() As Decimal
            Get
                Try
                    ' Only InvalidCastException is translated; an OverflowException or
                    ' FormatException raised inside NDec, if one occurs, passes through without
                    ' the StrongTypingException wrapper.
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku10CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Writing through this setter during BeginEdit keeps the change as a proposed
                ' value until EndEdit, and CancelEdit discards it.
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku10CColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo2_2Kingaku10D() As Object
            Get
                ' Raw companion of Fhyo2_2Kingaku10D; it performs no conversion, so the object's
                ' runtime type is whatever the column storage holds.
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku10DColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku10DColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku10D() As Decimal
            Get
                Try
                    ' Example: if NFhyo2_2Kingaku10D was set to DBNull.Value, this line hands
                    ' DBNull.Value to NDec, and the caller sees either NDec's result or a
                    ' StrongTypingException if NDec throws InvalidCastException.
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku10DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku10DColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo2_2Kingaku11A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku11AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Used when a caller needs to store DBNull.Value or copy an untyped cell; the
                ' typed Fhyo2_2Kingaku11A setter cannot do either.
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku11AColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku11A() As Decimal
            Get
                Try
                    ' Reads the same cell that NFhyo2_2Kingaku11A exposes raw, so checking that
                    ' property for DBNull first is how a caller avoids relying on NDec's null
                    ' handling.
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku11AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku11AColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo2_2Kingaku11B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku11BColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' A ReadOnly column would make DataRow throw ReadOnlyException on this assignment;
                ' nothing in the setter itself checks for that.
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku11BColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku11B() As Decimal
            Get
                Try
                    ' The result is a fresh Decimal value; changing it in the caller does not
                    ' touch the row until it is written back through the setter.
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku11BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku11BColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo2_2Kingaku11C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku11CColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Constraints on the table, such as AllowDBNull False on this column, are enforced
                ' by DataRow when the value is assigned, not by this property.
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku11CColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku11C() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku11CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Follows the same write rule as every typed setter here: no null possible,
                ' conversion by DataRow, events raised on the owning table.
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku11CColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo2_2Kingaku11D() As Object
            Get
                ' Reading through the default version means a row in Deleted state cannot be read
                ' here; DataRow throws DeletedRowInaccessibleException from the indexer.
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku11DColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku11DColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku11D() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku11DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku11DColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo2_2Kingaku12A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku12AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku12AColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku12A() As Decimal
            Get
                Try
                    ' NDec is the one place where a missing amount is interpreted, so changing its
                    ' behaviour changes what every typed amount getter in this row returns.
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku12AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku12AColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo2_2Kingaku12B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku12BColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Storing an Object lets callers keep DBNull in the row while a form or report
                ' shows the cell as blank.
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku12BColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku12B() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku12BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku12BColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo2_2Kingaku12C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku12CColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku12CColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku12C() As Decimal
            Get
                Try
                    ' Same conversion and exception mapping as the other amount getters; a caller
                    ' comparing its result with a stored zero cannot tell whether the cell held
                    ' DBNull.
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku12CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku12CColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo2_2Kingaku12D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku12DColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku12DColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku12D() As Decimal
            Get
                Try
                    ' Column 12D is read with the identical pattern; because each getter
                    ' hard-codes its column, copying a property block and forgetting to change the
                    ' column name silently reads the wrong cell.
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku12DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku12DColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo2_2Kingaku13A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku13AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku13AColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku13A() As Decimal
            Get
                Try
                    ' Entry of the 13 series; like the earlier series, the getter depends on NDec
                    ' accepting whatever type the column stores.
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku13AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku13AColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo2_2Kingaku13B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku13BColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku13BColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku13B() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku13BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' After this write, NFhyo2_2Kingaku13B returns the boxed Decimal, not DBNull,
                ' until something assigns DBNull.Value through the Object setter.
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku13BColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo2_2Kingaku13C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku13CColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku13CColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku13C() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku13CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku13CColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo2_2Kingaku13D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku13DColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku13DColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku13D() As Decimal
            Get
                Try
                    ' The StrongTypingException thrown below is the type callers of typed DataSets
                    ' usually catch, so existing handlers around typed rows cover this getter too.
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku13DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku13DColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo2_2Kingaku14A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku14AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku14AColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku14A() As Decimal
            Get
                Try
                    ' Reads the 14A column by name through the table field set on this row; if
                    ' that field were not pointing at the owning table, the column reference would
                    ' fail before the indexer is reached.
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku14AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku14AColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo2_2Kingaku14B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku14BColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku14BColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku14B() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku14BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku14BColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo2_2Kingaku14C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku14CColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Example: assigning 0D here stores zero, while assigning DBNull.Value clears the
                ' cell, and only the second makes NFhyo2_2Kingaku14C compare equal to DBNull.Value
                ' afterwards.
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku14CColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku14C() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku14CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku14CColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo2_2Kingaku14D() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku14DColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku14DColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku14D() As Decimal
            Get
                Try
                    ' Shares the conversion pattern of every typed amount getter, so any change to
                    ' the exception mapping has to be repeated in each one to stay consistent.
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku14DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku14DColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo2_2Kingaku15A() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku15AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku15AColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku15A() As Decimal
            Get
                Try
                    ' Start of the 15 series; the getter reads the cell that NFhyo2_2Kingaku15A
                    ' returns raw and hands it to NDec unchanged.
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku15AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku15AColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo2_2Kingaku15B() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku15BColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku15BColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku15B() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku15BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' The setter applies no validation of its own, so a negative or very large amount
                ' is stored as long as DataRow accepts it for the column type.
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku15BColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo2_2Kingaku15C() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku15CColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku15CColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo2_2Kingaku15C() As Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku15CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Failed conversions in this series are reported with the same DBNull message
                    ' even when the stored value is not DBNull, so check InnerException to find
                    ' the real cause.
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku15CColumn.ColumnName) = value
            End Set
        End Property

        Public Property NFhyo2_2Kingaku15D() As Object
            Get
                ' Returns the raw 15D cell, including DBNull.Value, with no NullReplace call
                ' between the row and the caller.
                Return Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku15DColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Like every N-prefixed setter here, it checks nothing itself; conversion errors,
                ' ReadOnlyException and constraint violations all come from the DataRow
                ' assignment.
                Me(Me.tableT_Shz8perFhyo2_2Ippan.Fhyo2_2Kingaku15DColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
