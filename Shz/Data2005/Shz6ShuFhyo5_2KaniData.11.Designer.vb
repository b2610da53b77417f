Option Strict Off
Option Explicit On

Partial Public Class Shz6ShuFhyo5_2KaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz6ShuFhyo5_2KaniRow
        Inherits Global.System.Data.DataRow
        
        Public Property Fhyo5_2Kingaku22B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku22BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku22B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku22BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku22BKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku22BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku22BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku22BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku22BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku22BKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku22BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku22C() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku22CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku22CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku22C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku22CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku22C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku22CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku22CKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku22CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku22CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku22CKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku22CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku22CKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku22CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku22D() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku22DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku22DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku22D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku22DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku22D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku22DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku23A() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku23AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku23AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku23A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku23AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku23A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku23AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku23AKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku23AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku23AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku23AKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku23AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku23AKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku23AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku23B() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku23BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku23BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku23B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku23BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku23B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku23BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku23BKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku23BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku23BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku23BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku23BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku23BKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku23BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku23C() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku23CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku23CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku23C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku23CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku23C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku23CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku23CKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku23CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku23CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku23CKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku23CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku23CKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku23CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku23D() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku23DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku23DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku23D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku23DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku23D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku23DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku24A() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku24AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku24AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku24A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku24AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku24A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku24AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku24AKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku24AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku24AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku24AKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku24AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku24AKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku24AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku24B() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku24BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku24BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku24B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku24BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku24B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku24BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku24BKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku24BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku24BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku24BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku24BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku24BKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku24BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku24C() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku24CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku24CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku24C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku24CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku24C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku24CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku24CKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku24CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku24CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku24CKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku24CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku24CKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku24CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku24D() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku24DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku24DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku24D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku24DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku24D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku24DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku25A() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku25AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku25AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku25A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku25AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku25A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku25AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku25AKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku25AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku25AKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
