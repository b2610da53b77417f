' Gives typed access to one row of the T_Shz10PerFhyo5_2Kani table through pairs of properties.
' For each column, an N-prefixed Object property reads and writes the raw cell. An unprefixed
' property reads the same cell converted to Decimal or Boolean and writes a typed value. Every
' accessor finds its cell by reading ColumnName from the table's column property and indexing the
' DataRow with that string, so a write through either member of a pair is seen at once by the
' other. Typed getters pass the raw cell to NullReplace.NDec or NullReplace.NBool. They turn an
' InvalidCastException into a StrongTypingException that names the table and column.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class Shz10PerFhyo5_2KaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerFhyo5_2KaniRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Decimal view of Fhyo5_2Kingaku3B. The getter hands the raw cell to NullReplace.NDec, and
        ''' the setter puts the Decimal straight into the same cell. Because a Decimal cannot be
        ''' null, this property can never store DBNull.
        ''' </summary>
        Public Property Fhyo5_2Kingaku3B() As Decimal
            Get
                Try 
                    ' The cell is looked up by column name on every read. A failure in the DataRow
                    ' indexer itself, such as an unknown name, therefore surfaces as its own
                    ' exception and not as the StrongTypingException below.
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku3BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Only an InvalidCastException from the conversion is caught. It is kept as
                    ' the inner exception, and the message names the table and the column so the
                    ' failing cell can be found.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku3B' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                ' Assigning through the indexer lets the DataRow apply its own column type checks
                ' and change tracking. For example, setting 500 on an Unchanged row leaves its
                ' RowState as Modified.
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku3BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Object view of Fhyo5_2Kingaku3C, marked so the debugger steps over it. Use it to
        ''' test for or assign DBNull.Value, which the Decimal property beside it cannot express.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku3C() As Object
            Get
                ' Returns the cell exactly as stored, with no conversion: a cell holding 1200
                ' gives that stored value, and an empty cell gives DBNull.Value.
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku3CColumn.ColumnName)
            End Get
            Set
                ' With Option Strict Off, any Object compiles here. Whether it fits the column is
                ' decided by the DataRow at run time, so a value the column cannot store is
                ' rejected there and not when compiling.
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku3CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed partner of NFhyo5_2Kingaku3C. Both read and write one cell, so after
        ''' NFhyo5_2Kingaku3C = 300 this getter returns whatever NDec makes of that 300.
        ''' </summary>
        Public Property Fhyo5_2Kingaku3C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku3CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The caught cast failure becomes a StrongTypingException whose fixed text
                    ' speaks of DBNull, whatever value the cell actually held.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku3C' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                ' The Decimal goes into the cell unchanged. A caller that needs to empty the cell
                ' must use NFhyo5_2Kingaku3C instead.
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku3CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Object access to Fhyo5_2Kingaku3X. Reads return DBNull.Value for an empty cell
        ''' rather than a number, so code doing arithmetic on the result has to convert it first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku3X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku3XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku3XColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal access to Fhyo5_2Kingaku3X through NullReplace.NDec. The getter only reads, so
        ''' an exception raised here leaves the row's contents as they were.
        ''' </summary>
        Public Property Fhyo5_2Kingaku3X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku3XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku3X' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku3XColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to Fhyo5_2Kingaku4A. For example, NFhyo5_2Kingaku4A = DBNull.Value empties
        ''' the cell, after which the Decimal getter returns whatever NDec yields for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku4A() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku4AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku4AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal access to Fhyo5_2Kingaku4A. After this setter writes 1500, NFhyo5_2Kingaku4A
        ''' returns the stored 1500 and this getter returns NDec of it.
        ''' </summary>
        Public Property Fhyo5_2Kingaku4A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku4AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku4A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                ' The indexer receives the name string, not the DataColumn. The cell is therefore
                ' reached by whatever name the table's column property carries at the moment of
                ' the call.
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku4AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to Fhyo5_2Kingaku4B. Reads and writes are unconverted, and any type check
        ''' happens inside the DataRow indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku4B() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku4BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku4BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal access to Fhyo5_2Kingaku4B. It differs from NFhyo5_2Kingaku4B only in passing
        ''' the value through NullReplace.NDec and in wrapping a cast failure.
        ''' </summary>
        Public Property Fhyo5_2Kingaku4B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku4BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku4B' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku4BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to Fhyo5_2Kingaku4C, usable both for DBNull tests and for assigning
        ''' DBNull.Value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku4C() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku4CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku4CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal access to Fhyo5_2Kingaku4C. The getter and setter each look up the column name
        ''' again, so the property caches nothing and reflects the current cell.
        ''' </summary>
        Public Property Fhyo5_2Kingaku4C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku4CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku4C' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku4CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to Fhyo5_2Kingaku4X, returning the stored object without any conversion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku4X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku4XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku4XColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal access to Fhyo5_2Kingaku4X. As with the other amount columns, only an
        ''' InvalidCastException raised inside NDec becomes a StrongTypingException.
        ''' </summary>
        Public Property Fhyo5_2Kingaku4X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku4XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku4X' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku4XColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to Fhyo5_2Kingaku5A. Writes are not converted before the DataRow sees them,
        ''' so the column's own DataType governs what is accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku5A() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku5AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku5AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal access to Fhyo5_2Kingaku5A. For example, assigning 2500 stores 2500, and a later
        ''' read returns NDec applied to that stored value.
        ''' </summary>
        Public Property Fhyo5_2Kingaku5A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku5AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku5A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku5AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to Fhyo5_2Kingaku5B, the only member here that can put DBNull.Value into this
        ''' cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku5B() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku5BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku5BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal access to Fhyo5_2Kingaku5B. Reading never changes the row, and writing always
        ''' stores a number.
        ''' </summary>
        Public Property Fhyo5_2Kingaku5B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku5BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku5B' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku5BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to Fhyo5_2Kingaku5C. Its getter returns the indexer's result directly, so no
        ''' exception wrapping applies here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku5C() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku5CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku5CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal access to Fhyo5_2Kingaku5C. The wrapping keeps the original cast exception as
        ''' the inner exception, so its details stay available when diagnosing a bad cell.
        ''' </summary>
        Public Property Fhyo5_2Kingaku5C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku5CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku5C' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku5CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to Fhyo5_2Kingaku5X, sharing its cell with the Decimal property that follows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku5X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku5XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku5XColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal access to Fhyo5_2Kingaku5X. Exceptions other than InvalidCastException,
        ''' including those thrown by NDec for other reasons, pass through unwrapped.
        ''' </summary>
        Public Property Fhyo5_2Kingaku5X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku5XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku5X' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku5XColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to Fhyo5_2Kingaku6A, the amount column that has a Boolean column,
        ''' Fhyo5_2Kingaku6AKbn, stored beside it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku6A() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku6AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku6AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal access to Fhyo5_2Kingaku6A. Writing it does not touch Fhyo5_2Kingaku6AKbn, so
        ''' the amount and the flag must each be set separately.
        ''' </summary>
        Public Property Fhyo5_2Kingaku6A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku6AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku6A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku6AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to the Boolean column Fhyo5_2Kingaku6AKbn. It returns DBNull.Value when the
        ''' flag was never set, which lets a caller tell "unset" from False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku6AKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku6AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku6AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean access to Fhyo5_2Kingaku6AKbn. The getter converts through NullReplace.NBool
        ''' rather than NDec, and the setter stores True or False directly.
        ''' </summary>
        Public Property Fhyo5_2Kingaku6AKbn() As Boolean
            Get
                Try 
                    ' Whatever NBool returns for an empty cell is what callers see.
                    ' NFhyo5_2Kingaku6AKbn is the way to see whether the cell was actually empty.
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku6AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The same wrapping as for the amounts: a cast failure in NBool is rethrown as
                    ' a StrongTypingException naming this flag column.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku6AKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                ' A Boolean cannot be Nothing in this setter, so once it is used the flag cell
                ' always holds True or False until cleared through NFhyo5_2Kingaku6AKbn.
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku6AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to Fhyo5_2Kingaku6B, the second amount with a flag column beside it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku6B() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku6BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku6BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal access to Fhyo5_2Kingaku6B, independent of the Fhyo5_2Kingaku6BKbn flag.
        ''' </summary>
        Public Property Fhyo5_2Kingaku6B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku6BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku6B' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku6BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to the Boolean column Fhyo5_2Kingaku6BKbn, returning DBNull.Value for an
        ''' unset flag.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku6BKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku6BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku6BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean access to Fhyo5_2Kingaku6BKbn through NullReplace.NBool. A True written here
        ''' reads back as True through both members of the pair.
        ''' </summary>
        Public Property Fhyo5_2Kingaku6BKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku6BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku6BKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku6BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to Fhyo5_2Kingaku6C, the third amount with a flag column beside it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku6C() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku6CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku6CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal access to Fhyo5_2Kingaku6C. Like the other amounts, it stores only what the
        ''' caller assigns and derives nothing from neighbouring columns.
        ''' </summary>
        Public Property Fhyo5_2Kingaku6C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku6CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku6C' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku6CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to the Boolean column Fhyo5_2Kingaku6CKbn, the only way here to clear that
        ''' flag back to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku6CKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku6CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku6CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean access to Fhyo5_2Kingaku6CKbn. Conversion goes through NullReplace.NBool, and a
        ''' cast failure becomes a StrongTypingException.
        ''' </summary>
        Public Property Fhyo5_2Kingaku6CKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku6CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku6CKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku6CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to Fhyo5_2Kingaku6X, returning the cell unconverted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku6X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku6XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku6XColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal access to Fhyo5_2Kingaku6X through NullReplace.NDec. Nothing in this row class
        ''' adds or compares the 6A, 6B, 6C and 6X amounts.
        ''' </summary>
        Public Property Fhyo5_2Kingaku6X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku6XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku6X' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku6XColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to Fhyo5_2Kingaku7A, sharing its cell with the Decimal property that follows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku7A() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku7AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku7AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal access to Fhyo5_2Kingaku7A. For example, writing 0 stores a real zero, which
        ''' NFhyo5_2Kingaku7A then reports as a value and not as DBNull.
        ''' </summary>
        Public Property Fhyo5_2Kingaku7A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku7AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku7A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku7AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to Fhyo5_2Kingaku7B. A write replaces the cell's current value, and the
        ''' previous value remains available only through the DataRow's version tracking.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku7B() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku7BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku7BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal access to Fhyo5_2Kingaku7B. The getter's try block covers both the cell lookup
        ''' and the NDec call, so a cast failure in either is wrapped.
        ''' </summary>
        Public Property Fhyo5_2Kingaku7B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku7BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku7B' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku7BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Object access to Fhyo5_2Kingaku7C, following the same lookup-by-name pattern as
        ''' every other column in this row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku7C() As Object
            Get
                ' An empty cell comes back as DBNull.Value rather than a number, so callers must
                ' check for it before converting.
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku7CColumn.ColumnName)
            End Get
            Set
                ' The assigned object is passed to the DataRow unchanged. Assigning DBNull.Value
                ' empties the cell, while a value the column cannot hold makes the DataRow throw.
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku7CColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
