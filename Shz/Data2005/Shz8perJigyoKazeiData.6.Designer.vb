Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class Shz8perJigyoKazeiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz8perJigyoKazeiRow
        Inherits Global.System.Data.DataRow
        
        Public Property JigyoKazei18A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei18AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei18A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei18AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei18B() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei18BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei18BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei18B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei18BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei18B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei18BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei19A() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei19AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei19AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei19A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei19AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei19A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei19AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei19B() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei19BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei19BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei19B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei19BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei19B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei19BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei19C() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei19CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei19CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei19C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei19CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei19C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei19CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei19D() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei19DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei19DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei19D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei19DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei19D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei19DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei19E() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei19EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei19EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei19E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei19EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei19E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei19EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei20A() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei20AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei20AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei20A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei20AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei20A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei20AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei20B() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei20BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei20BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei20B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei20BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei20B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei20BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei20C() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei20CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei20CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei20C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei20CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei20C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei20CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei20D() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei20DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei20DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei20D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei20DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei20D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei20DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei20E() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei20EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei20EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei20E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei20EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei20E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei20EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei21A() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei21AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei21AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei21A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei21AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei21A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei21AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei21B() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei21BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei21BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei21B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei21BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei21B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei21BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei21C() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei21CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei21CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei21C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei21CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei21C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei21CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei21D() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei21DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei21DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei21D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei21DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei21D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei21DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei21E() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei21EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei21EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei21E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei21EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei21E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei21EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei22A() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei22AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei22AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei22A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei22AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei22A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei22AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei22B() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei22BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei22BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei22B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei22BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei22B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei22BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei23A() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei23AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei23AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei23A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei23AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei23A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei23AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei23B() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei23BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei23BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei23B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei23BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei23B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei23BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei23C() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei23CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei23CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei23C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei23CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei23C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei23CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei23D() As Object
            Get
                Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei23DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei23DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei23D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei23DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei23D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei23DColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
