Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class Shz10PerKazeiNogyoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerKazeiNogyoRow
        Inherits Global.System.Data.DataRow
        
        Public Property NogyoKazei25D() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei25DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei25D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei25DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei25E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei25EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei25EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei25E() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei25EColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei25E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei25EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei25F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei25FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei25FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei25F() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei25FColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei25F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei25FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei26A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei26AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei26AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei26A() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei26AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei26A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei26AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei26B() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei26BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei26BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei26B() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei26BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei26B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei26BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazeiName27() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazeiName27Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazeiName27Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazeiName27() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazeiName27Column.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazeiName27' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazeiName27Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei27A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei27AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei27AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei27A() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei27AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei27A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei27AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei27B() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei27BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei27BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei27B() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei27BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei27B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei27BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei27C() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei27CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei27CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei27C() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei27CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei27C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei27CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei27D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei27DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei27DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei27D() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei27DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei27D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei27DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei27E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei27EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei27EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei27E() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei27EColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei27E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei27EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei27F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei27FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei27FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei27F() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei27FColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei27F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei27FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazeiName28() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazeiName28Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazeiName28Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazeiName28() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazeiName28Column.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazeiName28' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazeiName28Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei28A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei28AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei28AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei28A() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei28AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei28A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei28AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei28B() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei28BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei28BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei28B() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei28BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei28B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei28BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei28C() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei28CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei28CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei28C() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei28CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei28C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei28CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei28D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei28DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei28DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei28D() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei28DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei28D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei28DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei28E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei28EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei28EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei28E() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei28EColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei28E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei28EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei28F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei28FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei28FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei28F() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei28FColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei28F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei28FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazeiName29() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazeiName29Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazeiName29Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazeiName29() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazeiName29Column.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazeiName29' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazeiName29Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei29A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei29AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei29AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei29A() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei29AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei29A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei29AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei29B() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei29BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei29BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei29B() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei29BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiNogyo' にある列 'NogyoKazei29B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei29BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNogyoKazei29C() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei29CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiNogyo.NogyoKazei29CColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
