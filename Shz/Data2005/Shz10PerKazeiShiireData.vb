' Adds strongly typed accessors to the T_Shz10PerKazeiShiire row class nested in the
' Shz10PerKazeiShiireData DataSet, and each accessor reads and writes its column through the row's
' string indexer by the column's name. Most columns come as a pair that shares one cell. The
' N-prefixed Object property passes the stored value through untouched, including DBNull.Value.
' The typed property converts that value with NDec, NBool or NStr from the imported framework
' library, or with CType for the byte-array and date columns, and turns any InvalidCastException
' into a StrongTypingException. Callers expecting empty cells read the N form or call the
' Is...Null check first, and clear a cell through an N setter, because Option Strict On gives the
' typed setters no way to pass DBNull.
Option Explicit On
Option Infer Off
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Partial Public Class Shz10PerKazeiShiireData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerKazeiShiireRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed Decimal view of KazeiShiireKingaku8F. Unlike the N-prefixed properties, it has no
        ''' DebuggerNonUserCode attribute, so when Just My Code is on the debugger steps into this
        ''' getter instead of over it.
        ''' </summary>
        Public Property KazeiShiireKingaku8F() As Decimal
            Get
                ' The Try covers only the indexer read and the conversion. A cast failure from
                ' either becomes a StrongTypingException. Other exception types pass through
                ' unchanged, such as the ArgumentException the indexer raises for a column name
                ' the table does not have.
                Try 
                    ' Me(name) looks the column up by its ColumnName on every call instead of
                    ' keeping the DataColumn, so each read costs a search of the table's column
                    ' collection. The object handed to NDec is whatever the cell holds,
                    ' DBNull.Value included.
                    Return NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku8FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The Japanese text states that the column's value in table
                    ' T_Shz10PerKazeiShiire is DBNull. The same text is used for any
                    ' InvalidCastException caught here, and e is kept as InnerException so the
                    ' underlying cast detail stays available.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku8F' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                ' The setter takes a non-nullable Decimal, so it can store zero but cannot empty
                ' the cell. Writing through the DataRow indexer records the change, and a row that
                ' was Unchanged becomes Modified.
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku8FColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over this accessor under Just My Code.
        ''' GeneratedCode marks it for analysis tools. Neither attribute changes what the property
        ''' does at run time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku8FKbn() As Object
            Get
                ' Returns the stored object with no conversion and no exception wrapping. An empty
                ' cell comes back as DBNull.Value, which the caller must test for, for example
                ' with IsDBNull, before casting. This getter never raises StrongTypingException.
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku8FKbnColumn.ColumnName)
            End Get
            Set
                ' Accepts any Object, which makes it the route for writing DBNull.Value. The
                ' DataRow, not this code, checks the value against the column's DataType and
                ' raises its own exception when they do not match.
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku8FKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of the same cell that NKazeiShiireKingaku8FKbn exposes raw. A value written
        ''' through either property is read back by the other.
        ''' </summary>
        Public Property KazeiShiireKingaku8FKbn() As Boolean
            Get
                Try 
                    ' NBool does the conversion. What it returns for DBNull or for a non-Boolean
                    ' value is decided inside that library function. Only an InvalidCastException
                    ' it lets escape is rewrapped below.
                    Return NBool(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku8FKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku8FKbn' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                ' A Boolean widens to Object for the indexer, so Option Strict On needs no
                ' explicit conversion here. The cell receives the boxed True or False.
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku8FKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KazeiShiireKingaku9, 9D, 9E and 9F each get the same N/typed pair. Every pair addresses
        ''' its own column, and no property reads or updates another column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku9() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku9Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku9Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' For example, if the cell holds 1500D, NKazeiShiireKingaku9 returns a boxed 1500D and
        ''' this property returns 1500D through NDec. If the cell holds DBNull.Value, the N form
        ''' returns DBNull.Value, and the value here depends on how NDec treats DBNull.
        ''' </summary>
        Public Property KazeiShiireKingaku9() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku9' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                ' Storing 0D is different from leaving the cell empty, because DataRow.IsNull on
                ' this column reports False after the write.
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku9D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku9DColumn.ColumnName)
            End Get
            Set
                ' Setting the N form to Nothing hands a null reference to the DataRow indexer, and
                ' the DataRow decides what happens next. Pass DBNull.Value explicitly when the
                ' intent is an empty cell.
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku9DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku9D() As Decimal
            Get
                Try 
                    ' The column name comes from the table's column object at call time, so a
                    ' renamed ColumnName is picked up here without changing this line.
                    Return NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku9DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku9D' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku9DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku9E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku9EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku9EColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Decimal pattern as KazeiShiireKingaku9D. The getter reads one cell and the setter
        ''' writes one cell, with no rounding, range check or sign check in between.
        ''' </summary>
        Public Property KazeiShiireKingaku9E() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku9EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku9E' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku9EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku9F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku9FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku9FColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any limits on this amount belong to the column definition or to the callers, because
        ''' this accessor passes the Decimal through as is.
        ''' </summary>
        Public Property KazeiShiireKingaku9F() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku9FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku9F' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku9FColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The lettered pattern repeats for KazeiShiireKingaku10, 10D, 10E and 10F. Each cell is
        ''' independent, and setting one never touches the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku10() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku10() As Decimal
            Get
                Try 
                    ' Decimal keeps the stored amount exactly. NDec alone decides how a
                    ' non-Decimal stored object is converted before it is returned.
                    Return NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku10' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku10D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku10DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku10DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku10D() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku10DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku10D' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku10DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku10E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku10EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku10EColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading the typed form of a column that may be empty is only certain to succeed after
        ''' the raw N form or DataRow.IsNull shows that the column holds a value.
        ''' </summary>
        Public Property KazeiShiireKingaku10E() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku10EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku10E' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku10EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku10F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku10FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku10FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku10F() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku10FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku10F' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku10FColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' From 11 on, each number has three columns, KazeiShiireKaribarai, KazeiShiireZeikomi and
        ''' KazeiShiireKingaku, in place of the lettered suffixes used for 9 and 10. Each column
        ''' still gets its own N/typed pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKaribarai11() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKaribarai11Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKaribarai11Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the Decimal in KazeiShiireKaribarai11 after NDec. Nothing here is derived from
        ''' KazeiShiireZeikomi11 or KazeiShiireKingaku11.
        ''' </summary>
        Public Property KazeiShiireKaribarai11() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKaribarai11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKaribarai11' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKaribarai11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireZeikomi11() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireZeikomi11Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireZeikomi11Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting KazeiShiireZeikomi11 leaves KazeiShiireKaribarai11 and KazeiShiireKingaku11
        ''' untouched. Any relation among the three must be kept by the caller that writes them.
        ''' </summary>
        Public Property KazeiShiireZeikomi11() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireZeikomi11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireZeikomi11' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireZeikomi11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku11() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku11Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku11Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same conversion and wrapping as the other Decimal getters. A StrongTypingException
        ''' raised here names KazeiShiireKingaku11 in its message.
        ''' </summary>
        Public Property KazeiShiireKingaku11() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku11' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKaribarai12() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKaribarai12Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKaribarai12Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The group-12 columns behave exactly like group 11. Each of the three is read and written
        ''' on its own, with no computation linking them.
        ''' </summary>
        Public Property KazeiShiireKaribarai12() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKaribarai12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKaribarai12' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKaribarai12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireZeikomi12() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireZeikomi12Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireZeikomi12Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Example: writing 1100D through this setter and reading it back returns 1100D, while
        ''' KazeiShiireKaribarai12 and KazeiShiireKingaku12 keep whatever they held before.
        ''' </summary>
        Public Property KazeiShiireZeikomi12() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireZeikomi12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireZeikomi12' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireZeikomi12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku12() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku12Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireKingaku12() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku12' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKaribarai13() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKaribarai13Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKaribarai13Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The group-13 trio follows the same rules. The raw N form is the only way to see or store
        ''' an empty cell for these columns.
        ''' </summary>
        Public Property KazeiShiireKaribarai13() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKaribarai13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKaribarai13' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKaribarai13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireZeikomi13() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireZeikomi13Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireZeikomi13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiireZeikomi13() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireZeikomi13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireZeikomi13' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireZeikomi13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiShiireKingaku13() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku13Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku13Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KazeiShiireKingaku13 is the last amount column handled in this class, and its accessors
        ''' match the other Decimal pairs.
        ''' </summary>
        Public Property KazeiShiireKingaku13() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'KazeiShiireKingaku13' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku13Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Exposes RowVersion untouched. The result is the stored byte array or DBNull.Value, and
        ''' nothing is copied or converted on the way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    ' CType from Object to Byte() succeeds only when the cell holds a byte array.
                    ' DBNull.Value or any other type raises InvalidCastException, which the catch
                    ' below rewraps as StrongTypingException.
                    Return CType(Me(Me.tableT_Shz10PerKazeiShiire.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'RowVersion' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                ' Any value written here replaces the cell's content and marks the row changed,
                ' just like the amount setters.
                Me(Me.tableT_Shz10PerKazeiShiire.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to LastUpdateUserID. Use it to read or write DBNull.Value, since the typed
        ''' String getter runs NStr on the value first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    ' NStr converts the stored object to String. Its handling of DBNull is set in
                    ' the library, so whether an empty cell arrives here as a string or as a
                    ' StrongTypingException depends on that function.
                    Return NStr(Me(Me.tableT_Shz10PerKazeiShiire.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'LastUpdateUserID' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                ' String is a reference type, so unlike the Decimal and Boolean setters this one
                ' can be handed Nothing. The DataRow then decides how that null reference is
                ' stored.
                Me(Me.tableT_Shz10PerKazeiShiire.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiShiire.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiShiire.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    ' CType(Object, Date) goes through Visual Basic's conversion rules. A stored
                    ' DateTime is unboxed, while DBNull.Value cannot be converted and raises
                    ' InvalidCastException, so an empty LastUpdateTime reaches the
                    ' StrongTypingException path.
                    Return CType(Me(Me.tableT_Shz10PerKazeiShiire.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiShiire' にある列 'LastUpdateTime' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                ' Date is a value type, so this setter cannot empty the cell. Use NLastUpdateTime
                ' with DBNull.Value for that.
                Me(Me.tableT_Shz10PerKazeiShiire.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKazeiShiireKingaku1Null() As Boolean
            ' DataRow.IsNull by column name returns True only when the cell holds DBNull.Value.
            ' Call it before relying on a typed read of KazeiShiireKingaku1 when that column may
            ' be empty.
            Return Me.IsNull(Me.tableT_Shz10PerKazeiShiire.KazeiShiireKingaku1Column.ColumnName)
        End Function
        
    End Class
    
End Class
