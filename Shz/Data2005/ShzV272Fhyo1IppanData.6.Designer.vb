Option Strict Off
Option Explicit On

Partial Public Class ShzV272Fhyo1IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzV272Fhyo1IppanRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku8C() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku8CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku8CColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo1Kingaku8C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku8CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku8C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku8CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku8D() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku8DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku8DColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo1Kingaku8D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku8DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku8D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku8DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku9A() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku9AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku9AColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo1Kingaku9A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku9AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku9A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku9AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku9B() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku9BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku9BColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo1Kingaku9B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku9BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku9B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku9BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku9C() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku9CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku9CColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo1Kingaku9C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku9CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku9C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku9CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku9D() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku9DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku9DColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo1Kingaku9D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku9DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku9D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku9DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku10D() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku10DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku10DColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo1Kingaku10D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku10DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku10D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku10DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku11B() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku11BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku11BColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo1Kingaku11B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku11BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku11B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku11BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku11BKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku11BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku11BKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo1Kingaku11BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku11BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku11BKbn' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku11BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku11C() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku11CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku11CColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo1Kingaku11C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku11CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku11C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku11CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku11CKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku11CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku11CKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo1Kingaku11CKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku11CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku11CKbn' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku11CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku11D() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku11DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku11DColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo1Kingaku11D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku11DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku11D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku11DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku12B() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku12BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku12BColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo1Kingaku12B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku12BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku12B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku12BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku12BKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku12BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku12BKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo1Kingaku12BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku12BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku12BKbn' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku12BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku12C() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku12CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku12CColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo1Kingaku12C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku12CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku12C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku12CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku12CKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku12CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku12CKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo1Kingaku12CKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku12CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku12CKbn' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku12CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku12D() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku12DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku12DColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo1Kingaku12D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku12DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku12D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku12DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku13D() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku13DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku13DColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo1Kingaku13D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku13DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku13D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku13DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku14B() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku14BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku14BColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo1Kingaku14B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku14BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku14B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku14BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku14C() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku14CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku14CColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo1Kingaku14C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku14CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku14C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku14CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku14D() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku14DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku14DColumn.ColumnName) = value
            End Set
        End Property

        Public Property Fhyo1Kingaku14D() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku14DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku14D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku14DColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
