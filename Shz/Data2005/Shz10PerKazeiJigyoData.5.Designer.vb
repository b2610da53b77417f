Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class Shz10PerKazeiJigyoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerKazeiJigyoRow
        Inherits Global.System.Data.DataRow
        
        Public Property JigyoKazei11C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei11CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei11C' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei11CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei11D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei11DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei11DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei11D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei11DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei11D' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei11DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei11E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei11EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei11EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei11E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei11EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei11E' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei11EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei11F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei11FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei11FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei11F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei11FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei11F' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei11FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei12A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei12AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei12AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei12A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei12AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei12A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei12AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei12B() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei12BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei12BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei12B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei12BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei12B' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei12BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei12C() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei12CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei12CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei12C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei12CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei12C' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei12CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei12D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei12DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei12DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei12D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei12DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei12D' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei12DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei12E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei12EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei12EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei12E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei12EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei12E' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei12EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei12F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei12FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei12FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei12F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei12FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei12F' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei12FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei13A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei13AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei13AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei13A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei13AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei13A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei13AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei13B() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei13BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei13BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei13B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei13BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei13B' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei13BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei13C() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei13CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei13CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei13C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei13CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei13C' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei13CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei13D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei13DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei13DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei13D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei13DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei13D' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei13DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei13E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei13EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei13EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei13E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei13EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei13E' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei13EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei13F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei13FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei13FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei13F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei13FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei13F' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei13FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei14A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei14AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei14AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei14A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei14AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei14A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei14AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei14B() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei14BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei14BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei14B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei14BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei14B' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei14BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei14C() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei14CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei14CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei14C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei14CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei14C' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei14CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei14D() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei14DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei14DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei14D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei14DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei14D' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei14DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei14E() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei14EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei14EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei14E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei14EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei14E' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei14EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei14F() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei14FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei14FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei14F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei14FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerKazeiJigyo' にある列 'JigyoKazei14F' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei14FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei15A() As Object
            Get
                Return Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei15AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerKazeiJigyo.JigyoKazei15AColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
