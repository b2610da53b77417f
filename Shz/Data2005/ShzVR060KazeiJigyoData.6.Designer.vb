Option Strict Off
Option Explicit On

Partial Public Class ShzVR060KazeiJigyoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR060KazeiJigyoRow
        Inherits Global.System.Data.DataRow
        
        Public Property JigyoKazei12A() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei12AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei12A' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei12AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei12B() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei12BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei12BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei12B() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei12BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei12B' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei12BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei12C() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei12CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei12CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei12C() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei12CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei12C' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei12CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei12D() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei12DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei12DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei12D() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei12DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei12D' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei12DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei12E() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei12EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei12EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei12E() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei12EColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei12E' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei12EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei12F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei12FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei12FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei12F() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei12FColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei12F' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei12FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei12G() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei12GColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei12GColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei12G() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei12GColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei12G' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei12GColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei13A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei13AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei13AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei13A() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei13AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei13A' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei13AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei13B() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei13BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei13BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei13B() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei13BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei13B' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei13BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei13C() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei13CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei13CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei13C() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei13CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei13C' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei13CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei13D() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei13DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei13DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei13D() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei13DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei13D' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei13DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei13E() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei13EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei13EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei13E() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei13EColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei13E' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei13EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei13F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei13FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei13FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei13F() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei13FColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei13F' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei13FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei13G() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei13GColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei13GColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei13G() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei13GColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei13G' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei13GColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei14A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei14AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei14AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei14A() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei14AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei14A' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei14AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei14B() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei14BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei14BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei14B() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei14BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei14B' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei14BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei14C() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei14CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei14CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei14C() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei14CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei14C' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei14CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei14D() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei14DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei14DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei14D() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei14DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei14D' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei14DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei14E() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei14EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei14EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei14E() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei14EColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei14E' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei14EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei14F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei14FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei14FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei14F() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei14FColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei14F' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei14FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei14G() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei14GColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei14GColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei14G() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei14GColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei14G' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei14GColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei15A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei15AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei15AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei15A() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei15AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei15A' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei15AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei15B() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei15BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei15BColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
