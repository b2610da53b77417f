Option Strict Off
Option Explicit On

Imports System

Partial Public Class ShzV272Fhyo2_2IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzV272Fhyo2_2IppanRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku8AKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku8AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku8AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku8AKbn() As Boolean
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku8AKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku8AKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku8AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku8B() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku8BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku8BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku8B() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku8BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku8B' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku8BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku8BKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku8BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku8BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku8BKbn() As Boolean
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku8BKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku8BKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku8BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku8C() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku8CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku8CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku8C() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku8CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku8C' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku8CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku8CKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku8CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku8CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku8CKbn() As Boolean
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku8CKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku8CKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku8CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku8D() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku8DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku8DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku8D() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku8DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku8D' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku8DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku9A() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku9AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku9AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku9A() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku9AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku9A' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku9AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku9AKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku9AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku9AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku9AKbn() As Boolean
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku9AKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku9AKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku9AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku9B() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku9BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku9BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku9B() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku9BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku9B' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku9BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku9BKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku9BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku9BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku9BKbn() As Boolean
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku9BKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku9BKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku9BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku9C() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku9CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku9CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku9C() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku9CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku9C' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku9CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku9CKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku9CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku9CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku9CKbn() As Boolean
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku9CKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku9CKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku9CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku9D() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku9DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku9DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku9D() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku9DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku9D' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku9DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku10C() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku10CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku10CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku10C() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku10CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku10C' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku10CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku10D() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku10DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku10DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku10D() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku10DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku10D' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku10DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku11C() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku11CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku11CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku11C() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku11CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku11C' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku11CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku11CKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku11CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku11CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku11CKbn() As Boolean
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku11CKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku11CKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku11CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku11D() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku11DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku11DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku11D() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku11DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku11D' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku11DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku12A() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku12AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku12AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku12A() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku12AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku12A' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku12AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku12B() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku12BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku12BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku12B() As Decimal
            Get
                Try 
                    Return CType(Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku12BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku12B' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku12BColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
