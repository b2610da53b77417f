Option Strict Off
Option Explicit On

Partial Public Class Shz10PerKazeiFudosanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerKazeiFudosanRow
        Inherits Global.System.Data.DataRow
        
        Public Property FudosanKazei3E() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei3EColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei3E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei3EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei3F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei3FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei3FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei3F() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei3FColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei3F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei3FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei4A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei4AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei4AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei4A() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei4AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei4A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei4AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei4B() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei4BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei4BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei4B() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei4BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei4B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei4BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei4C() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei4CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei4CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei4C() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei4CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei4C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei4CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei4D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei4DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei4DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei4D() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei4DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei4D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei4DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei4E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei4EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei4EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei4E() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei4EColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei4E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei4EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei4F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei4FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei4FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei4F() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei4FColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei4F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei4FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei5A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei5AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei5AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei5A() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei5AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei5A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei5AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei5B() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei5BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei5BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei5B() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei5BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei5B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei5BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei5C() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei5CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei5CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei5C() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei5CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei5C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei5CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei5D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei5DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei5DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei5D() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei5DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei5D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei5DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei5E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei5EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei5EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei5E() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei5EColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei5E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei5EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei5F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei5FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei5FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei5F() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei5FColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei5F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei5FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei6A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei6AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei6AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei6A() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei6AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei6A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei6AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei6B() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei6BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei6BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei6B() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei6BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei6B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei6BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei7A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei7AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei7AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei7A() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei7AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei7A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei7AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei7C() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei7CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei7CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei7C() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei7CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei7C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei7CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei7D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei7DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei7DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei7D() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei7DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei7D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei7DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei7E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei7EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei7EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei7E() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei7EColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei7E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei7EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei7F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei7FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei7FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei7F() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei7FColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei7F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei7FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei8A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei8AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei8AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FudosanKazei8A() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei8AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiFudosan' にある列 'FudosanKazei8A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei8AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei8B() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei8BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiFudosan.FudosanKazei8BColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
