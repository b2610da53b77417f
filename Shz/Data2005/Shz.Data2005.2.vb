' Extends a typed DataSet whose nested row class exposes the columns of table T_ShzVR060KazeiJigyo
' through pairs of properties. The N-prefixed property of a pair reads and writes the raw cell as
' Object, so DBNull comes back unchanged. The plainly named property passes the raw cell through
' the framework's NullReplace helpers and returns Decimal or String: NDec for amounts and NStr for
' the name column. Every accessor finds its cell by looking up the column name through the row's
' table field and the DataRow string indexer, so two properties named for one column share one
' stored value. Typed getters turn an InvalidCastException from the helper into a
' StrongTypingException, and every setter writes straight through the indexer.
Partial Public Class ShzVR060KazeiJigyoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR060KazeiJigyoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Reads the JigyoKazei20C cell as Decimal. Only an InvalidCastException is caught, so any
        ''' other exception raised by the indexer reaches the caller unwrapped. One example is
        ''' reading a row whose state is Deleted.
        ''' </summary>
        Public Property JigyoKazei20C() As Decimal
            Get
                Try 
                    ' The indexer is keyed by ColumnName. Each read therefore looks the name up in
                    ' the table's column collection instead of indexing by the DataColumn object.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei20CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Keeps the original exception as InnerException. The Japanese message says
                    ' that the column in the named table holds DBNull, and it is used for any
                    ' InvalidCastException that NDec raises.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei20C' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                ' Boxes the Decimal into the cell. Through the DataRow indexer this raises the
                ' table's ColumnChanging and ColumnChanged events. For an attached Unchanged row
                ' outside an edit, it also moves the row state to Modified.
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei20CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Untyped accessor for JigyoKazei20F. DebuggerNonUserCode makes the debugger step over it.
        ''' It never converts, so a caller can compare the result with DBNull.Value before reading
        ''' the amount.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei20F() As Object
            Get
                ' Returns the stored object as it is, DBNull included. No Try block is needed
                ' because nothing is converted here.
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei20FColumn.ColumnName)
            End Get
            Set
                ' Accepts any object, so DBNull.Value can be written to empty the cell. A value
                ' that the column's DataType cannot take is rejected by the DataRow, not by this
                ' property.
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei20FColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed view of the same JigyoKazei20F cell that NJigyoKazei20F exposes. A write through
        ''' either property is seen by the other.
        ''' </summary>
        Public Property JigyoKazei20F() As Decimal
            Get
                Try 
                    ' Example: after JigyoKazei20F = 1200D, this line reads the boxed Decimal 1200
                    ' back from the cell and passes it to NDec.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei20FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Turns the helper's cast failure into the strong-typing exception used by
                    ' typed rows, naming the table and the column so the failing cell can be
                    ' found.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei20F' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                ' The Decimal is stored boxed, so a later NJigyoKazei20F read returns an Object
                ' holding that Decimal rather than DBNull.
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei20FColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Object accessor for JigyoKazei20G. Like the other N-prefixed properties, it carries
        ''' the generated-code and non-user-code attributes that the typed accessors lack.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei20G() As Object
            Get
                ' Reads the cell's default version. While the row is between BeginEdit and
                ' EndEdit, that is the proposed value, not the committed one.
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei20GColumn.ColumnName)
            End Get
            Set
                ' A write made during BeginEdit is only proposed: CancelEdit discards it and
                ' EndEdit commits it.
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei20GColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of JigyoKazei20G. Getter and setter are not symmetric: the setter stores
        ''' the Decimal directly, while the getter routes the stored object through NDec.
        ''' </summary>
        Public Property JigyoKazei20G() As Decimal
            Get
                Try 
                    ' The Try covers the column lookup and the NDec call together, but only
                    ' InvalidCastException is translated.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei20GColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei20G' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                ' A zero amount is stored as the Decimal 0, which NJigyoKazei20G reports as 0 and
                ' not as DBNull.
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei20GColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object accessor for JigyoKazei21A, for callers that must tell an empty cell from a
        ''' stored amount.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei21A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei21AColumn.ColumnName)
            End Get
            Set
                ' Stores the object exactly as passed and leaves any conversion to the column's
                ' DataType.
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei21AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor for JigyoKazei21A. It follows the same pattern as the other amount
        ''' properties and differs only in the column it reads.
        ''' </summary>
        Public Property JigyoKazei21A() As Decimal
            Get
                Try 
                    ' Worked case: a cell holding DBNull reaches NDec unchanged. What NDec does
                    ' with it decides whether this line returns a value or the catch below runs.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei21AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei21A' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                ' The parameter is a Decimal, so this setter cannot write DBNull. NJigyoKazei21A
                ' is the way to empty the cell.
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei21AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for JigyoKazei21B. It returns whatever the cell holds, with no helper call
        ''' in between.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei21B() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei21BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei21BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor for JigyoKazei21B, read through NDec like its neighbours.
        ''' </summary>
        Public Property JigyoKazei21B() As Decimal
            Get
                Try 
                    ' For a Deleted row the indexer throws before NDec is reached, and that
                    ' exception is not the cast failure caught below.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei21BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei21B' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                ' Writing to a Deleted row also throws from the indexer. No catch surrounds the
                ' setters.
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei21BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for JigyoKazei21C, for callers that need DBNull preserved.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei21C() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei21CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei21CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei21C() As Decimal
            Get
                Try 
                    ' Example: when a data adapter fills this row from a NULL database field, the
                    ' cell holds DBNull, and that DBNull is what NDec receives here.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei21CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei21C' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                ' Raises the column-change events before the new Decimal is kept. An exception
                ' thrown by a handler stops the write.
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei21CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object accessor for JigyoKazei21F. Read and write both go through the same column name
        ''' as the typed JigyoKazei21F.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei21F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei21FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei21FColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor for JigyoKazei21F. Its result depends on NDec for empty cells and on
        ''' the stored Decimal otherwise.
        ''' </summary>
        Public Property JigyoKazei21F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei21FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Wraps the failure so that the caller sees one exception type for every typed
                    ' column in this row.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei21F' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei21FColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Untyped accessor for JigyoKazei21G.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei21G() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei21GColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei21GColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor for JigyoKazei21G. Reading it never changes the row state, because the
        ''' getter only reads through the indexer.
        ''' </summary>
        Public Property JigyoKazei21G() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei21GColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei21G' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                ' Assigning the same amount that is already stored still goes through the indexer
                ' and its change events.
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei21GColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for JigyoKazei22A. It is the only way in this class to read whether that
        ''' cell is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei22A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei22AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei22AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor for JigyoKazei22A.
        ''' </summary>
        Public Property JigyoKazei22A() As Decimal
            Get
                Try 
                    ' Example: a stored boxed Decimal 35 is read back by the indexer and passed to
                    ' NDec as an Object.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei22AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei22A' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                ' Writes the Decimal through the indexer. The row's original version keeps the old
                ' value until AcceptChanges.
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei22AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object accessor for JigyoKazei22B.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei22B() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei22BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei22BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor for JigyoKazei22B, paired with NJigyoKazei22B over one cell.
        ''' </summary>
        Public Property JigyoKazei22B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei22BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei22B' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                ' After this write, RejectChanges on the row restores the value that was there
                ' before.
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei22BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for JigyoKazei23A. Unlike JigyoKazei23A, it raises no
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei23A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei23AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei23AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor for JigyoKazei23A.
        ''' </summary>
        Public Property JigyoKazei23A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei23AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei23A' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                ' Stores the amount boxed. Readers through NJigyoKazei23A get the Decimal object
                ' back.
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei23AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Untyped accessor for JigyoKazei23B.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei23B() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei23BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei23BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor for JigyoKazei23B. Callers that may meet an empty cell can read
        ''' NJigyoKazei23B first to avoid the wrapped exception.
        ''' </summary>
        Public Property JigyoKazei23B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei23BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei23B' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei23BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for JigyoKazei23C.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei23C() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei23CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei23CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor for JigyoKazei23C.
        ''' </summary>
        Public Property JigyoKazei23C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei23CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei23C' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei23CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object accessor for JigyoKazei23F.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei23F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei23FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei23FColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor for JigyoKazei23F, read through NDec.
        ''' </summary>
        Public Property JigyoKazei23F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei23FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei23F' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei23FColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for JigyoKazei23G, marked non-user code so that stepping skips it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei23G() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei23GColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei23GColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor for JigyoKazei23G. It has no debugger attributes, so the debugger can
        ''' step into it.
        ''' </summary>
        Public Property JigyoKazei23G() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei23GColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei23G' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei23GColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Untyped accessor for JigyoKazei24A.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei24A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei24AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei24AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor for JigyoKazei24A.
        ''' </summary>
        Public Property JigyoKazei24A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei24AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei24A' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei24AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for JigyoKazei24B.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei24B() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei24BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei24BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor for JigyoKazei24B.
        ''' </summary>
        Public Property JigyoKazei24B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei24BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei24B' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei24BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object accessor for the text column JigyoKazeiName25. It returns DBNull as it is instead
        ''' of a string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazeiName25() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazeiName25Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazeiName25Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of JigyoKazeiName25. It is the only property in this class that reads
        ''' through NStr instead of NDec.
        ''' </summary>
        Public Property JigyoKazeiName25() As String
            Get
                Try 
                    ' Example: a stored string is passed to NStr as an Object. NStr, not this
                    ' property, decides what an empty cell turns into.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazeiName25Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Same translation as the amount columns: the message names JigyoKazeiName25
                    ' so a failure here can be told apart from an amount column.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazeiName25' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                ' Stores the string as passed, with no trimming or length check in this setter.
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazeiName25Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for JigyoKazei25A.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei25A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei25AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei25AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor for JigyoKazei25A, which follows the JigyoKazeiName25 entry in member
        ''' order.
        ''' </summary>
        Public Property JigyoKazei25A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei25AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei25A' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei25AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Untyped accessor for JigyoKazei25B.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei25B() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei25BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei25BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor for JigyoKazei25B.
        ''' </summary>
        Public Property JigyoKazei25B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei25BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei25B' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei25BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for JigyoKazei25C.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei25C() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei25CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei25CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor for JigyoKazei25C.
        ''' </summary>
        Public Property JigyoKazei25C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei25CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei25C' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei25CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object accessor for JigyoKazei25D.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei25D() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei25DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei25DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor for JigyoKazei25D.
        ''' </summary>
        Public Property JigyoKazei25D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei25DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei25D' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei25DColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for JigyoKazei25E. The cell is returned as stored, so callers check for
        ''' DBNull themselves before converting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei25E() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei25EColumn.ColumnName)
            End Get
            Set
                ' Writes the object through the indexer with no conversion, like the other untyped
                ' setters.
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei25EColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
