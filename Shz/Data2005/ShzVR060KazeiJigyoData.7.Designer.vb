Option Strict Off
Option Explicit On

Imports System.Runtime.CompilerServices

Partial Public Class ShzVR060KazeiJigyoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR060KazeiJigyoRow
        Inherits Global.System.Data.DataRow
        
        Public Property JigyoKazei15B() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei15BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei15B' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei15BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei16A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei16AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei16AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei16A() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei16AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei16A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei16AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei16C() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei16CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei16CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei16C() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei16CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei16C' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei16CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei16F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei16FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei16FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei16F() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei16FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei16F' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei16FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei16G() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei16GColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei16GColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei16G() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei16GColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei16G' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei16GColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei17A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei17AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei17AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei17A() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei17AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei17A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei17AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei17C() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei17CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei17CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei17C() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei17CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei17C' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei17CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei17D() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei17DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei17DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei17D() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei17DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei17D' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei17DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei17E() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei17EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei17EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei17E() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei17EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei17E' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei17EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei17F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei17FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei17FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei17F() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei17FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei17F' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei17FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei17G() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei17GColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei17GColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei17G() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei17GColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei17G' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei17GColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei18A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei18AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei18AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei18A() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei18AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei18A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei18AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei18B() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei18BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei18BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei18B() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei18BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei18B' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei18BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei19A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei19AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei19AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei19A() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei19AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei19A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei19AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei19B() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei19BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei19BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei19B() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei19BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei19B' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei19BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei19C() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei19CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei19CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei19C() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei19CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei19C' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei19CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei19D() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei19DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei19DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei19D() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei19DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei19D' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei19DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei19E() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei19EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei19EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei19E() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei19EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei19E' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei19EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei19F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei19FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei19FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei19F() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei19FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei19F' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei19FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei19G() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei19GColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei19GColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei19G() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei19GColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei19G' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei19GColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei20A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei20AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei20AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei20A() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei20AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei20A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei20AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei20B() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei20BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei20BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKazei20B() As Decimal
            Get
                Try 
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei20BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiJigyo' にある列 'JigyoKazei20B' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei20BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJigyoKazei20C() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei20CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiJigyo.JigyoKazei20CColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
