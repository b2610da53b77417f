Option Strict Off
Option Explicit On

Partial Public Class Shz10PerFhyo4_2KaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerFhyo4_2KaniRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku2X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku2XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku2XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku2X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku2XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku2X' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku2XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku3A() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku3AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku3AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku3A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku3AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku3A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku3AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku3B() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku3BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku3BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku3B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku3BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku3B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku3BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku3C() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku3CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku3CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku3C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku3CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku3C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku3CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku3X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku3XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku3XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku3X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku3XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku3X' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku3XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku4A() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku4AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku4AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku4A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku4AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku4A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku4AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku4AKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku4AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku4AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku4AKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku4AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku4AKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku4AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku4B() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku4BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku4BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku4B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku4BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku4B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku4BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku4BKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku4BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku4BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku4BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku4BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku4BKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku4BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku4C() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku4CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku4CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku4C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku4CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku4C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku4CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku4CKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku4CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku4CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku4CKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku4CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku4CKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku4CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku4X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku4XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku4XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku4X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku4XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku4X' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku4XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku5A() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku5AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku5AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku5A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku5AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku5A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku5AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku5AKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku5AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku5AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku5AKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku5AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku5AKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku5AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku5B() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku5BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku5BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku5B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku5BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku5B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku5BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku5BKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku5BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku5BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku5BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku5BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku5BKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku5BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku5C() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku5CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku5CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku5C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku5CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku5C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku5CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku5CKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku5CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku5CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku5CKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku5CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku5CKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku5CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku5X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku5XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku5XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku5X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku5XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku5X' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku5XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku6A() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku6AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku6AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_2Kingaku6A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku6AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_2Kani' にある列 'Fhyo4_2Kingaku6A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku6AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_2Kingaku6B() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku6BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_2Kani.Fhyo4_2Kingaku6BColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
