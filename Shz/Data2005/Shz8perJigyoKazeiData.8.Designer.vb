Option Strict Off
Option Explicit On

Partial Public Class Shz8perJigyoKazeiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz8perJigyoKazeiRow
        Inherits Global.System.Data.DataRow
        
        Public Property JigyoKazei28A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei28AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei28A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei28AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei28B() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei28BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei28BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei28B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei28BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei28B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei28BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei28C() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei28CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei28CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei28C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei28CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei28C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei28CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei28D() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei28DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei28DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei28D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei28DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei28D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei28DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei28E() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei28EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei28EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei28E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei28EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei28E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei28EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazeiName29() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazeiName29Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazeiName29Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazeiName29() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazeiName29Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazeiName29' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazeiName29Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei29A() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei29AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei29AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei29A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei29AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei29A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei29AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei29B() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei29BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei29BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei29B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei29BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei29B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei29BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei29C() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei29CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei29CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei29C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei29CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei29C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei29CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei29D() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei29DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei29DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei29D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei29DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei29D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei29DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei29E() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei29EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei29EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei29E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei29EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei29E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei29EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazeiName30() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazeiName30Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazeiName30Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazeiName30() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazeiName30Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazeiName30' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazeiName30Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei30A() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei30AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei30AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei30A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei30AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei30A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei30AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei30B() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei30BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei30BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei30B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei30BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei30B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei30BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei30C() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei30CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei30CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei30C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei30CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei30C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei30CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei30D() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei30DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei30DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei30D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei30DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei30D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei30DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei30E() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei30EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei30EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei30E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei30EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei30E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei30EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei31A() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei31AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei31AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei31A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei31AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei31A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei31AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei31B() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei31BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei31BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei31B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei31BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei31B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei31BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei31C() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei31CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei31CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei31C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei31CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei31C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei31CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei31D() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei31DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei31DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei31D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei31DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei31D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei31DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei31E() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei31EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei31EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei31E() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei31EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei31E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei31EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei32A() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei32AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei32AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei32A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei32AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei32A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei32AColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
