Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library
Partial Public Class Shz10PerFhyo4_1KaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerFhyo4_1KaniRow
        Inherits Global.System.Data.DataRow
        
        Public Property Fhyo4_1Kingaku7X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku7XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku7X' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku7XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku7D() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku7DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku7DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_1Kingaku7D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku7DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku7D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku7DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku7E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku7EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku7EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_1Kingaku7E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku7EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku7E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku7EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku7F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku7FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku7FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_1Kingaku7F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku7FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku7F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku7FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku8X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku8XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku8XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_1Kingaku8X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku8XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku8X' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku8XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku8D() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku8DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku8DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_1Kingaku8D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku8DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku8D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku8DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku8E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku8EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku8EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_1Kingaku8E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku8EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku8E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku8EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku8F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku8FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku8FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_1Kingaku8F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku8FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku8F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku8FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku9X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku9XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku9XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_1Kingaku9X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku9XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku9X' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku9XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku9D() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku9DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku9DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_1Kingaku9D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku9DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku9D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku9DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku9E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku9EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku9EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_1Kingaku9E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku9EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku9E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku9EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku9F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku9FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku9FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_1Kingaku9F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku9FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku9F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku9FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku10F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku10FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku10FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_1Kingaku10F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku10FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku10F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku10FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku11X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku11XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku11XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_1Kingaku11X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku11XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku11X' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku11XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku11E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku11EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku11EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_1Kingaku11E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku11EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku11E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku11EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku11EKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku11EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku11EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_1Kingaku11EKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku11EKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku11EKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku11EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku11F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku11FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku11FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_1Kingaku11F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku11FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku11F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku11FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku12X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku12XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku12XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_1Kingaku12X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku12XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku12X' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku12XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku12E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku12EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku12EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_1Kingaku12E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku12EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku12E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku12EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku12EKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku12EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku12EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo4_1Kingaku12EKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku12EKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo4_1Kani' にある列 'Fhyo4_1Kingaku12EKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku12EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo4_1Kingaku12F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku12FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo4_1Kani.Fhyo4_1Kingaku12FColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
