Option Strict Off
Option Explicit On

Partial Public Class ShzV272NogyoKazeiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzV272NogyoKazeiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei15C() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei15CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei15CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei15C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei15CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei15C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei15CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei16A() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei16AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei16AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei16A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei16AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei16A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei16AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei16C() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei16CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei16CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei16C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei16CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei16C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei16CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei17A() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei17AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei17AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei17A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei17AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei17A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei17AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei17B() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei17BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei17BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei17B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei17BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei17B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei17BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei17C() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei17CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei17CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei17C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei17CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei17C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei17CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei18A() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei18AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei18AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei18A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei18AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei18A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei18AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei18C() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei18CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei18CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei18C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei18CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei18C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei18CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei19A() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei19AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei19AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei19A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei19AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei19A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei19AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei19B() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei19BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei19BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei19B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei19BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei19B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei19BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei20A() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei20AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei20AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei20A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei20AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei20A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei20AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei20B() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei20BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei20BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei20B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei20BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei20B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei20BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei21A() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei21AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei21AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei21A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei21AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei21A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei21AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei21B() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei21BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei21BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei21B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei21BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei21B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei21BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei21C() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei21CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei21CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei21C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei21CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei21C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei21CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei22A() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei22AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei22AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei22A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei22AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei22A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei22AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei22B() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei22BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei22BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei22B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei22BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei22B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei22BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei22C() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei22CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei22CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei22C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei22CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei22C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei22CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei23A() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei23AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei23AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei23A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei23AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei23A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei23AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei23B() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei23BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei23BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei23B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei23BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei23B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei23BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei24A() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei24AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei24AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei24A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei24AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei24A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei24AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei24B() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei24BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei24BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei24B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei24BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272NogyoKazei' にある列 'NogyoKazei24B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei24BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei24C() As Object
            Get
                Return Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei24CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272NogyoKazei.NogyoKazei24CColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
