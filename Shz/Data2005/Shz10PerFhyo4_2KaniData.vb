' Adds paired accessors to a DataSet's row type for the amount columns 6B through 12B and the two
' Boolean Kbn columns of table T_Shz10PerFhyo4_2Kani. For each column, an N-prefixed Object
' property reads and writes the stored value unchanged, so DBNull.Value passes through both ways.
' A Decimal or Boolean property reads through NullReplace and turns an InvalidCastException from
' that step into a StrongTypingException. Both members of a pair address one column by looking up
' its name on the row's table object, so a write through either is seen through the other. Every
' write goes straight into the row's indexer, so the column's DataType and the DataRow's change
' tracking apply to it.
Imports Jalnorex.Ixvorio.Framework.Library
Partial Public Class Shz10PerFhyo4_2KaniData
    Inherits DataSet
    
    Partial Public Class T_Shz10PerFhyo4_2KaniRow
        Inherits DataRow
        
        ''' <summary>
        ''' Decimal view of column Fhyo4_2Kingaku6B. Because the return type is Decimal, the getter
        ''' can only hand back a converted number and never the DBNull.Value the cell may hold. The
        ''' raw cell value is converted by NullReplace.NDec before it is returned.
        ''' </summary>
        Public Property Fhyo4_2Kingaku6B() As Decimal
            Get
                ' The Try guards only the read and conversion, and it catches InvalidCastException
                ' alone. Any other exception reaches the caller unchanged, such as the
                ' ArgumentException the string indexer raises when no column has the given name.
                Try 
                    ' The column is located by name on every read. ColumnName is taken from the
                    ' table's column object, and the row's string indexer then searches the
                    ' table's Columns collection for that name.
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku6BColumn.ColumnName))
                Catch e As System.InvalidCastException
                    ' Rewraps the cast failure as StrongTypingException and keeps the original as
                    ' InnerException, so callers catching the typed-DataSet exception see it. The
                    ' message text, in Japanese, names the table and the column and says the value
                    ' is DBNull.
                    Throw New System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku6B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writes the boxed Decimal through the row's indexer. The indexer converts it to
                ' the column's DataType, raises the table's ColumnChanging and ColumnChanged
                ' events, and can change the row's RowState.
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku6BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Untyped counterpart of the Decimal accessor for column 6C. DebuggerNonUserCode makes the
        ''' debugger step over it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku6C() As Object
            Get
                ' Returns exactly what the row stores, including DBNull.Value, with no conversion.
                ' Callers that need to see DBNull itself must read here rather than through
                ' Fhyo4_2Kingaku6C, which passes the value through NDec first.
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku6CColumn.ColumnName)
            End Get
            Set
                ' Accepts any Object. DBNull.Value empties the cell only when the column allows
                ' nulls; otherwise the row rejects it. A value the column's DataType cannot take
                ' makes the indexer throw ArgumentException, not StrongTypingException.
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku6CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Example: after Fhyo4_2Kingaku6C = 1500D, NFhyo4_2Kingaku6C returns an Object equal to
        ''' 1500 when the column's DataType is Decimal, because both properties index the same
        ''' column name.
        ''' </summary>
        Public Property Fhyo4_2Kingaku6C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku6CColumn.ColumnName))
                Catch e As System.InvalidCastException
                    ' Only the conversion step can reach this branch. If NullReplace.NDec absorbs
                    ' a value instead of throwing, no exception is raised and the caller just
                    ' receives NDec's result.
                    Throw New System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku6C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' No range or sign check happens before the store. Negative amounts and Decimal
                ' values with any scale go to the column as given, limited only by the column's
                ' DataType.
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku6CColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku6X() As Object
            Get
                ' Raw read of column 6X. The cell is fetched through the same name lookup the
                ' typed property uses, so both always agree on which cell they read.
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku6XColumn.ColumnName)
            End Get
            Set
                ' Assigning an Object through this setter skips NDec entirely. Strings or other
                ' types reach the column and are converted, or rejected, by the DataColumn itself.
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku6XColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of column 6X, built like every other amount accessor in this class: read
        ''' through NDec, map InvalidCastException to StrongTypingException, and write straight
        ''' through.
        ''' </summary>
        Public Property Fhyo4_2Kingaku6X() As Decimal
            Get
                Try 
                    ' NDec receives the Object from the indexer, which may be DBNull.Value, a
                    ' Decimal, or whatever the column's DataType holds. Its result decides what
                    ' callers of the Decimal property see.
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku6XColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku6X' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writes the current value of the row, so inside BeginEdit the change is held as
                ' the proposed version until EndEdit or CancelEdit.
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku6XColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku7A() As Object
            Get
                ' Raw read of column 7A. When the row is detached or deleted, the indexer itself
                ' throws before any value is returned, and this accessor has no handler for that.
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku7AColumn.ColumnName)
            End Get
            Set
                ' Raw write of column 7A. Each assignment raises the column change events even
                ' when the new value equals the old one, so event handlers must not assume a real
                ' change.
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku7AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of column 7A. Reads never alter the row, so calling this getter repeatedly
        ''' has no side effects beyond what NDec does.
        ''' </summary>
        Public Property Fhyo4_2Kingaku7A() As Decimal
            Get
                Try 
                    ' Same name lookup as the other accessors. The cost is a column search per
                    ' call, which matters only in tight loops over many rows.
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku7AColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku7A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Assigning a Decimal here and then reading NFhyo4_2Kingaku7A yields the stored,
                ' possibly DataType-converted, value rather than the original boxed Decimal.
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku7AColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku7B() As Object
            Get
                ' Raw read of column 7B. Use it to test for DBNull.Value before deciding whether
                ' to read Fhyo4_2Kingaku7B.
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku7BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku7BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of column 7B. The setter accepts only Decimal, so clearing the cell back to
        ''' DBNull is possible only through NFhyo4_2Kingaku7B.
        ''' </summary>
        Public Property Fhyo4_2Kingaku7B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku7BColumn.ColumnName))
                Catch e As System.InvalidCastException
                    ' The rethrown exception keeps the column name in its message, which is the
                    ' only clue pointing back to 7B once the stack has unwound.
                    Throw New System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku7B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku7BColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku7C() As Object
            Get
                ' Raw read of column 7C, returned without any null replacement.
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku7CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku7CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of column 7C. It shares the conversion, error mapping and direct write of
        ''' its siblings, so a change to that pattern has to be applied to every accessor by hand.
        ''' </summary>
        Public Property Fhyo4_2Kingaku7C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku7CColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku7C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku7CColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku7X() As Object
            Get
                ' Raw read of column 7X. Its value and that of Fhyo4_2Kingaku7X differ only by
                ' what NDec does to it.
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku7XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku7XColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of column 7X. Both the getter and the setter depend on
        ''' tableT_Shz10PerFhyo4_2Kani already pointing at the row's table.
        ''' </summary>
        Public Property Fhyo4_2Kingaku7X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku7XColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku7X' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku7XColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku8A() As Object
            Get
                ' Raw read of column 8A.
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku8AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku8AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of column 8A. A failed conversion surfaces as StrongTypingException, while
        ''' a missing column surfaces as the indexer's ArgumentException.
        ''' </summary>
        Public Property Fhyo4_2Kingaku8A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku8AColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku8A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku8AColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku8B() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku8BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku8BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of column 8B.
        ''' </summary>
        Public Property Fhyo4_2Kingaku8B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku8BColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku8B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku8BColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku8C() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku8CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku8CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of column 8C. Writing 0D stores zero, which the raw accessor reports as a
        ''' number and not as DBNull.Value.
        ''' </summary>
        Public Property Fhyo4_2Kingaku8C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku8CColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku8C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku8CColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku8X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku8XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku8XColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of column 8X.
        ''' </summary>
        Public Property Fhyo4_2Kingaku8X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku8XColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku8X' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku8XColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku9A() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku9AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku9AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of column 9A.
        ''' </summary>
        Public Property Fhyo4_2Kingaku9A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku9AColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku9A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku9AColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku9B() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku9BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku9BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of column 9B.
        ''' </summary>
        Public Property Fhyo4_2Kingaku9B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku9BColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku9B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku9BColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku9C() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku9CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku9CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of column 9C.
        ''' </summary>
        Public Property Fhyo4_2Kingaku9C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku9CColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku9C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku9CColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku9X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku9XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku9XColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of column 9X.
        ''' </summary>
        Public Property Fhyo4_2Kingaku9X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku9XColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku9X' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku9XColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku11B() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku11BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku11BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of column 11B. Column Fhyo4_2Kingaku11BKbn has its own Boolean accessors
        ''' below, and nothing here links the two; each is read and written independently.
        ''' </summary>
        Public Property Fhyo4_2Kingaku11B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku11BColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku11B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku11BColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku11BKbn() As Object
            Get
                ' Raw read of the 11B Kbn column, which can hold DBNull.Value in addition to a
                ' Boolean.
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku11BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku11BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean counterpart of the Decimal accessors. The read goes through NullReplace.NBool
        ''' instead of NDec, and an InvalidCastException from it is mapped the same way.
        ''' </summary>
        Public Property Fhyo4_2Kingaku11BKbn() As Boolean
            Get
                Try 
                    ' Whatever NBool returns for DBNull.Value or for a non-Boolean value is what
                    ' callers get. The only failure this getter handles is an
                    ' InvalidCastException.
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku11BKbnColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku11BKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Stores the boxed Boolean. A column whose DataType is not Boolean converts it or
                ' rejects it with ArgumentException.
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku11BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku11C() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku11CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku11CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku11C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku11CColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku11C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku11CColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku11CKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku11CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku11CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of the 11C Kbn column, read through NBool and written straight to the row.
        ''' </summary>
        Public Property Fhyo4_2Kingaku11CKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku11CKbnColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku11CKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku11CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku11X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku11XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku11XColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of column 11X.
        ''' </summary>
        Public Property Fhyo4_2Kingaku11X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku11XColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku11X' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku11XColumn.ColumnName) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku12B() As Object
            Get
                ' Raw read of column 12B. Like every N accessor, it returns DBNull.Value
                ' unchanged.
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku12BColumn.ColumnName)
            End Get
            Set
                ' Raw write of column 12B. It applies the same DataType conversion and change
                ' events as the other setters.
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku12BColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
