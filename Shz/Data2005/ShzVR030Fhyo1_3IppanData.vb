Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ShzVR030Fhyo1_3IppanData
    Inherits Global.System.Data.DataSet

    Partial Public Class T_ShzVR030Fhyo1_3IppanRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Each column is exposed twice, and both properties share one cell with no caching, so a
        ''' write through either is seen at once by the other. This N-prefixed form passes the cell
        ''' through as Object without conversion, so DBNull.Value comes back as it is and can be
        ''' written back.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo1_3Kingaku1BKbn() As Object
            Get
                ' Reading ColumnName from the column object keeps this lookup in step with the
                ' table if the column is renamed.
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1BKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Nothing is checked here. The column's DataType decides what the row accepts, and
                ' a value it cannot store makes the DataRow indexer throw.
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1BKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Boolean view of the cell behind NFhyo1_3Kingaku1BKbn. Unlike the N-prefixed
        ''' accessors it has no DebuggerNonUserCode attribute, so the debugger steps into it.
        ''' </summary>
        Public Property Fhyo1_3Kingaku1BKbn() As Boolean
            Get
                ' The Try covers both the cell read and the NBool call, so an InvalidCastException
                ' from either is rewrapped; an unknown column name makes the indexer throw
                ' ArgumentException, which passes through untouched.
                Try
                    ' NullReplace.NBool does the conversion. Only an InvalidCastException it
                    ' raises becomes a StrongTypingException; any other exception type reaches the
                    ' caller unwrapped.
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The InvalidCastException is kept as the inner exception, so the real
                    ' conversion failure stays visible under the fixed message. The table and
                    ' column names in the text are literals and must be edited by hand if the
                    ' column is renamed.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku1BKbn' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' A Boolean cannot carry DBNull, so this setter always stores True or False. To
                ' return the flag to empty, assign DBNull.Value through NFhyo1_3Kingaku1BKbn.
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1BKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw partner of the Decimal property Fhyo1_3Kingaku1C below. Code that must tell an empty
        ''' amount from a stored one reads this form and compares it with DBNull.Value, because the
        ''' Decimal form yields a number or throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo1_3Kingaku1C() As Object
            Get
                ' On a row whose RowState is Deleted this read throws
                ' DeletedRowInaccessibleException, because a deleted row has no current values;
                ' the Original version must then be read through the DataRowVersion overload of
                ' the indexer.
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1CColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' On a row attached to a table, this write raises the table's ColumnChanging and
                ' ColumnChanged events, and it moves an Unchanged row to Modified so that change
                ' tracking and later updates see it.
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1CColumn.ColumnName) = value
            End Set
        End Property


        ''' <summary>
        ''' Typed Decimal view of the cell behind NFhyo1_3Kingaku1C. Reads go through NullReplace,
        ''' and writes go straight to the row.
        ''' </summary>
        Public Property Fhyo1_3Kingaku1C() As Decimal
            Get
                ' Worked example: after Fhyo1_3Kingaku1C = 1200.5D, this getter hands the stored
                ' cell to NDec, and NFhyo1_3Kingaku1C returns the same stored value boxed, with no
                ' second write.
                Try
                    ' Amounts follow the same scheme as the flags: NullReplace.NDec converts the
                    ' stored value, and only InvalidCastException is rewrapped.
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Callers see a StrongTypingException, which derives from DataException, so a
                    ' handler written only for InvalidCastException around this getter does not
                    ' see a conversion failure; the original cause is in InnerException.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku1C' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' This setter always stores a number. To leave the amount empty, assign
                ' DBNull.Value through NFhyo1_3Kingaku1C.
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1CColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw partner of Fhyo1_3Kingaku1_1A. A value the column cannot store is refused at
        ''' assignment, when the DataRow indexer throws, rather than later when the Decimal getter
        ''' reads it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo1_3Kingaku1_1A() As Object
            Get
                ' The column name is read from the column object on each call, so every access
                ' costs a name lookup in the table's column collection; a loop over many rows pays
                ' that lookup once per cell.
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1_1AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' If the column's AllowDBNull is False, writing DBNull.Value here is refused by
                ' the row, so the raw setter only empties the amount when the table allows it.
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1_1AColumn.ColumnName) = value
            End Set
        End Property


        ''' <summary>
        ''' Decimal view of Fhyo1_3Kingaku1_1A, with the same conversion and error wrapping as
        ''' Fhyo1_3Kingaku1C.
        ''' </summary>
        Public Property Fhyo1_3Kingaku1_1A() As Decimal
            Get
                ' Nothing is stored on the row object between calls, so each read repeats the cell
                ' lookup and the NDec call.
                Try
                    ' NDec receives whatever the cell holds as Object: DBNull.Value when it is
                    ' empty, otherwise a value of the column's DataType.
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1_1AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message literal is split in two and joined with &, so a search of the
                    ' source for the whole message text will not find it in one piece.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku1_1A' の値は DBNull" & _
                            " です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Always stores a number; emptying the cell goes through NFhyo1_3Kingaku1_1A.
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1_1AColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw partner of the Fhyo1_3Kingaku1_1AKbn flag. A Boolean cannot carry DBNull, so any
        ''' test for a flag that was never set has to go through this form.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo1_3Kingaku1_1AKbn() As Object
            Get
                ' Inside BeginEdit this returns the proposed value, so an edit that has not ended
                ' is already visible here and through the Boolean getter.
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1_1AKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' If the column is marked ReadOnly, this assignment throws ReadOnlyException, and
                ' so does the Boolean setter, because both go through the same indexer.
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1_1AKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of Fhyo1_3Kingaku1_1AKbn, with the same wrapping as Fhyo1_3Kingaku1BKbn.
        ''' </summary>
        Public Property Fhyo1_3Kingaku1_1AKbn() As Boolean
            Get
                ' Only the read is guarded. The setter below has no handler, so any failure there
                ' reaches the caller as the row's own exception.
                Try
                    ' This line does not check for DBNull. What an empty cell turns into, a value
                    ' or an exception, is decided inside NBool.
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1_1AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Handlers should test the exception type rather than this text, which is a
                    ' fixed Japanese message that names the table and the column.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku1_1AKbn' の値は DB" & _
                            "Null です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' Always stores True or False; emptying the flag goes through
                ' NFhyo1_3Kingaku1_1AKbn.
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1_1AKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw partner of Fhyo1_3Kingaku1_1B. It gives the only way to read an empty amount without
        ''' going through NDec.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo1_3Kingaku1_1B() As Object
            Get
                ' Returns the current version, or the proposed version during an edit; other
                ' versions need the DataRowVersion overload of the indexer.
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1_1BColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' The DataRow converts the value to the column's DataType. If the column is
                ' numeric, a non-numeric string fails at this line with ArgumentException.
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1_1BColumn.ColumnName) = value
            End Set
        End Property


        ''' <summary>
        ''' Decimal view of Fhyo1_3Kingaku1_1B, converted through NullReplace.NDec.
        ''' </summary>
        Public Property Fhyo1_3Kingaku1_1B() As Decimal
            Get
                ' The typed getter follows the same read, convert and rewrap steps as every other
                ' amount in this row.
                Try
                    ' Worked example: Fhyo1_3Kingaku1_1B = 0D stores zero, not empty.
                    ' NFhyo1_3Kingaku1_1B then returns a boxed zero, which is not DBNull.Value, so
                    ' only the raw form tells a zero amount from an empty one.
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1_1BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The cast failure stays as InnerException, so its own message and stack are
                    ' kept under this fixed text.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku1_1B' の値は DBNull" & _
                            " です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' The Decimal is boxed and passed through the same indexer as the raw setter, so
                ' the column's own DataType decides how it is finally stored.
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1_1BColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw partner of the Fhyo1_3Kingaku1_1BKbn flag; it reads and writes the same cell as the
        ''' Boolean property below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo1_3Kingaku1_1BKbn() As Object
            Get
                ' Works the same on a detached row; reads and writes go to the row's own storage
                ' even before the row is added to the table's Rows.
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1_1BKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' When the table enforces constraints, a write here that breaks a unique
                ' constraint on this column is refused with ConstraintException.
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1_1BKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of Fhyo1_3Kingaku1_1BKbn, converted through NullReplace.NBool.
        ''' </summary>
        Public Property Fhyo1_3Kingaku1_1BKbn() As Boolean
            Get
                ' The flag getter wraps failures the same way as the amount getters, so one
                ' handler for StrongTypingException covers both kinds.
                Try
                    ' The Object from the indexer goes to NBool unchanged; this line does not
                    ' inspect or normalise it first.
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1_1BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message is the same for every failed cast, whatever the stored value
                    ' really was; InnerException holds the detail.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku1_1BKbn' の値は DB" & _
                            "Null です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' Always stores True or False; NFhyo1_3Kingaku1_1BKbn is the way to write DBNull.
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1_1BKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw partner of Fhyo1_3Kingaku1_1C, passed through as Object with no conversion on the
        ''' way in or out.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo1_3Kingaku1_1C() As Object
            Get
                ' After RejectChanges on the row, this returns the restored original value,
                ' because the read always follows the row's current data.
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1_1CColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' A write here can be undone with RejectChanges until AcceptChanges is called on
                ' the row, table or data set.
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1_1CColumn.ColumnName) = value
            End Set
        End Property


        ''' <summary>
        ''' Decimal view of Fhyo1_3Kingaku1_1C, converted through NullReplace.NDec.
        ''' </summary>
        Public Property Fhyo1_3Kingaku1_1C() As Decimal
            Get
                ' Same pattern as the other amounts: the read of the cell and the conversion of it
                ' sit inside one Try.
                Try
                    ' Worked example: if NFhyo1_3Kingaku1_1C was set to 300, this getter returns
                    ' NDec of that stored 300, with the column's DataType deciding how 300 was
                    ' held.
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1_1CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Wrapping keeps callers on the System.Data exception family used by typed
                    ' data sets, while the cast detail remains reachable.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku1_1C' の値は DBNull" & _
                            " です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Writing through the typed setter raises the same column events as the raw
                ' setter, so handlers on the table cannot tell which property was used.
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1_1CColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw partner of Fhyo1_3Kingaku1_2B. Use it to copy a cell between rows so that an empty
        ''' value stays empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo1_3Kingaku1_2B() As Object
            Get
                ' Copying through this getter keeps DBNull intact, whereas copying through the
                ' Decimal property would write a number into the target row.
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1_2BColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Any Object is accepted at compile time; whether it can be stored is checked only
                ' at run time by the row.
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1_2BColumn.ColumnName) = value
            End Set
        End Property


        ''' <summary>
        ''' Decimal view of Fhyo1_3Kingaku1_2B, converted through NullReplace.NDec.
        ''' </summary>
        Public Property Fhyo1_3Kingaku1_2B() As Decimal
            Get
                ' No handler covers exceptions other than InvalidCastException here, so a read of
                ' a deleted row reaches the caller unwrapped.
                Try
                    ' NDec is called once per read; its result is not kept between calls.
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1_2BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Same fixed message shape as the other columns, with this column's name
                    ' written into the literal.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku1_2B' の値は DBNull" & _
                            " です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' A Decimal always goes in, so after this line NFhyo1_3Kingaku1_2B never returns
                ' DBNull.Value until it is written again.
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1_2BColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw partner of the Fhyo1_3Kingaku1_2BKbn flag; it is the only way to read or write the
        ''' empty state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo1_3Kingaku1_2BKbn() As Object
            Get
                ' During BeginEdit this shows the proposed value, and CancelEdit brings back what
                ' was there before.
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1_2BKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' A refused value, for example one of a type the column cannot convert, throws
                ' here and leaves the cell unchanged.
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1_2BKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of Fhyo1_3Kingaku1_2BKbn, converted through NullReplace.NBool.
        ''' </summary>
        Public Property Fhyo1_3Kingaku1_2BKbn() As Boolean
            Get
                ' Flag getters differ from the amount getters only in calling NBool instead of
                ' NDec.
                Try
                    ' Whatever the cell holds is passed straight to NBool; the conversion rules
                    ' are NBool's alone.
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1_2BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Rewrapped with the cause kept as InnerException.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku1_2BKbn' の値は DB" & _
                            "Null です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' Stores True or False through the indexer, which raises the column events and
                ' updates RowState like any other write.
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1_2BKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw partner of Fhyo1_3Kingaku1_2C.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo1_3Kingaku1_2C() As Object
            Get
                ' Returns DBNull.Value for an empty cell, so compare it with DBNull.Value or use
                ' IsDBNull before converting.
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1_2CColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Writes are checked by the DataRow against the column's DataType, AllowDBNull and
                ' ReadOnly settings.
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1_2CColumn.ColumnName) = value
            End Set
        End Property


        ''' <summary>
        ''' Decimal view of Fhyo1_3Kingaku1_2C, converted through NullReplace.NDec.
        ''' </summary>
        Public Property Fhyo1_3Kingaku1_2C() As Decimal
            Get
                ' Only InvalidCastException is turned into StrongTypingException here.
                Try
                    ' Worked example: a cell written as 45 through the raw setter reads back here
                    ' as NDec of the stored 45.
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1_2CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message names this column in a literal split across two lines.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku1_2C' の値は DBNull" & _
                            " です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Always stores a number, so emptying this amount goes through
                ' NFhyo1_3Kingaku1_2C.
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku1_2CColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw partner of Fhyo1_3Kingaku2A, and the accessor to use when DBNull must be read or
        ''' written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo1_3Kingaku2A() As Object
            Get
                ' A read of a deleted row throws here rather than returning a value.
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku2AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Accepted values are limited by the column's DataType; DBNull.Value is also
                ' subject to AllowDBNull.
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku2AColumn.ColumnName) = value
            End Set
        End Property


        ''' <summary>
        ''' Decimal view of Fhyo1_3Kingaku2A, converted through NullReplace.NDec.
        ''' </summary>
        Public Property Fhyo1_3Kingaku2A() As Decimal
            Get
                ' Same read, convert and rewrap sequence as the other amounts.
                Try
                    ' The converted value is returned directly; nothing is cached on the row.
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku2AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The cast failure is preserved as InnerException.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku2A' の値は DBNull" & _
                            " です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' The boxed Decimal is stored through the indexer, marking an attached Unchanged
                ' row as Modified.
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku2AColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw partner of the Fhyo1_3Kingaku2AKbn flag.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo1_3Kingaku2AKbn() As Object
            Get
                ' Returns DBNull.Value when the flag was never set; the Boolean form cannot show
                ' that state.
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku2AKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Writing DBNull.Value here is the way to clear the flag, provided the column
                ' allows it.
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku2AKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of Fhyo1_3Kingaku2AKbn, converted through NullReplace.NBool.
        ''' </summary>
        Public Property Fhyo1_3Kingaku2AKbn() As Boolean
            Get
                ' Flag read guarded like the others.
                Try
                    ' NBool alone decides the Boolean result from the raw cell value.
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku2AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message literal is split mid-word and joined with &.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku2AKbn' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' Stores True or False; the flag is never left empty by this setter.
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku2AKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw partner of Fhyo1_3Kingaku2B.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo1_3Kingaku2B() As Object
            Get
                ' Inside BeginEdit this reads the proposed value.
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku2BColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' If the column is ReadOnly, this write throws ReadOnlyException.
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku2BColumn.ColumnName) = value
            End Set
        End Property


        ''' <summary>
        ''' Decimal view of Fhyo1_3Kingaku2B, converted through NullReplace.NDec.
        ''' </summary>
        Public Property Fhyo1_3Kingaku2B() As Decimal
            Get
                ' Same guarded conversion as Fhyo1_3Kingaku2A.
                Try
                    ' Worked example: storing 0D through the typed setter makes this return NDec
                    ' of zero, while NFhyo1_3Kingaku2B shows a boxed zero, not DBNull.Value.
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku2BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Fixed message; InnerException carries the real cast error.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku2B' の値は DBNull" & _
                            " です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Always stores a number in the shared cell.
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku2BColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw partner of the Fhyo1_3Kingaku2BKbn flag.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo1_3Kingaku2BKbn() As Object
            Get
                ' Use this form to copy the flag between rows with its empty state kept.
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku2BKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' The value is stored after conversion to the column's DataType, or the write is
                ' refused.
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku2BKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of Fhyo1_3Kingaku2BKbn, converted through NullReplace.NBool.
        ''' </summary>
        Public Property Fhyo1_3Kingaku2BKbn() As Boolean
            Get
                ' Flag read guarded like the others.
                Try
                    ' The cell's Object goes straight to NBool.
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku2BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is rewrapped.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku2BKbn' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' Stores True or False through the shared indexer.
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku2BKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw partner of Fhyo1_3Kingaku2C.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo1_3Kingaku2C() As Object
            Get
                ' DBNull.Value comes back unchanged for an empty amount.
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku2CColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Writes are refused by the row if the value cannot be stored.
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku2CColumn.ColumnName) = value
            End Set
        End Property


        ''' <summary>
        ''' Decimal view of Fhyo1_3Kingaku2C, converted through NullReplace.NDec.
        ''' </summary>
        Public Property Fhyo1_3Kingaku2C() As Decimal
            Get
                ' Same guarded conversion as the other amounts.
                Try
                    ' NDec is applied to the raw cell on each call.
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku2CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The cause is kept as InnerException.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku2C' の値は DBNull" & _
                            " です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Always stores a number; clearing the amount needs NFhyo1_3Kingaku2C.
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku2CColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw partner of Fhyo1_3Kingaku3A, carrying the same attributes as the other N-prefixed
        ''' accessors.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
        Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo1_3Kingaku3A() As Object
            Get
                ' A read of a deleted row throws DeletedRowInaccessibleException here.
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku3AColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' Writing DBNull.Value clears the amount if the column allows DBNull.
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku3AColumn.ColumnName) = value
            End Set
        End Property


        ''' <summary>
        ''' Decimal view of Fhyo1_3Kingaku3A, converted through NullReplace.NDec.
        ''' </summary>
        Public Property Fhyo1_3Kingaku3A() As Decimal
            Get
                ' Same guarded conversion as the other amounts.
                Try
                    ' The result comes from NDec; this line does no range or sign check.
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku3AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Fixed message naming this column.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku3A' の値は DBNull" & _
                            " です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' The Decimal is stored through the indexer, raising the column events.
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku3AColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw partner of the Fhyo1_3Kingaku3AKbn flag.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo1_3Kingaku3AKbn() As Object
            Get
                ' Shows the empty state that the Boolean form cannot show.
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku3AKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' A refused value throws here and leaves the flag unchanged.
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku3AKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of Fhyo1_3Kingaku3AKbn, converted through NullReplace.NBool.
        ''' </summary>
        Public Property Fhyo1_3Kingaku3AKbn() As Boolean
            Get
                ' Flag read guarded like the others.
                Try
                    ' NBool decides the result from the raw cell.
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku3AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' InnerException holds the cast failure.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku3AKbn' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' Stores True or False.
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku3AKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw partner of Fhyo1_3Kingaku3B.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo1_3Kingaku3B() As Object
            Get
                ' Inside BeginEdit this reads the proposed value.
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku3BColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' DBNull.Value written here clears the amount if AllowDBNull permits.
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku3BColumn.ColumnName) = value
            End Set
        End Property


        ''' <summary>
        ''' Decimal view of Fhyo1_3Kingaku3B, converted through NullReplace.NDec.
        ''' </summary>
        Public Property Fhyo1_3Kingaku3B() As Decimal
            Get
                ' Same guarded conversion as the other amounts.
                Try
                    ' Converted afresh on each call.
                    Return NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku3BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Fixed message; the cause is in InnerException.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku3B' の値は DBNull" & _
                            " です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Always stores a number.
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku3BColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw partner of the Fhyo1_3Kingaku3BKbn flag.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo1_3Kingaku3BKbn() As Object
            Get
                ' Returns DBNull.Value for a flag that was never set.
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku3BKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' If the column is ReadOnly, this write throws ReadOnlyException.
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku3BKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of Fhyo1_3Kingaku3BKbn, converted through NullReplace.NBool.
        ''' </summary>
        Public Property Fhyo1_3Kingaku3BKbn() As Boolean
            Get
                ' Flag read guarded like the others.
                Try
                    ' The raw cell goes to NBool unchanged.
                    Return NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku3BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is rewrapped here.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo1_3Ippan' にある列 'Fhyo1_3Kingaku3BKbn' の値は DBNu" & _
                            "ll です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' Stores True or False through the shared indexer.
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku3BKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object access to Fhyo1_3Kingaku3C, returning DBNull.Value as it is and accepting
        ''' whatever the column's DataType allows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NFhyo1_3Kingaku3C() As Object
            Get
                ' A read of a deleted row throws here instead of returning a value.
                Return Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku3CColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                ' This write raises the column events and marks an attached Unchanged row as
                ' Modified.
                Me(Me.tableT_ShzVR030Fhyo1_3Ippan.Fhyo1_3Kingaku3CColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
