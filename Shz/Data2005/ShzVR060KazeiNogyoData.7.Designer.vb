Partial Public Class ShzVR060KazeiNogyoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR060KazeiNogyoRow
        Inherits Global.System.Data.DataRow
        
        Public Property NogyoKazei17C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei17CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei17C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei17CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei17F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei17FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei17FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei17F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei17FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei17F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei17FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei17G() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei17GColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei17GColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei17G() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei17GColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei17G' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei17GColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei18A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei18AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei18AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei18A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei18AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei18A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei18AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei18C() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei18CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei18CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei18C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei18CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei18C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei18CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei18F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei18FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei18FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei18F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei18FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei18F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei18FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei18G() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei18GColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei18GColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei18G() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei18GColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei18G' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei18GColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei19A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei19AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei19AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei19A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei19AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei19A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei19AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei19B() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei19BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei19BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei19B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei19BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei19B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei19BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei20A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei20AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei20AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei20A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei20AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei20A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei20AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei20B() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei20BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei20BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei20B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei20BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei20B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei20BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei21A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei21AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei21AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei21A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei21AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei21A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei21AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei21B() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei21BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei21BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei21B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei21BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei21B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei21BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei21C() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei21CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei21CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei21C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei21CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei21C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei21CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei21F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei21FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei21FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei21F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei21FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei21F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei21FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei21G() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei21GColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei21GColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei21G() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei21GColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei21G' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei21GColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei22A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei22AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei22AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei22A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei22AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei22A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei22AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei22B() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei22BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei22BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei22B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei22BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei22B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei22BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei22C() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei22CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei22CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei22C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei22CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei22C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei22CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei22F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei22FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei22FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei22F() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei22FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei22F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei22FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei22G() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei22GColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei22GColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei22G() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei22GColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei22G' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei22GColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei23A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei23AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei23AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei23A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei23AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiNogyo' にある列 'NogyoKazei23A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei23AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei23B() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei23BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiNogyo.NogyoKazei23BColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
