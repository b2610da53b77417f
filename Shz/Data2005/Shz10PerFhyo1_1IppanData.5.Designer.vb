Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class Shz10PerFhyo1_1IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerFhyo1_1IppanRow
        Inherits Global.System.Data.DataRow
        
        Public Property Fhyo1_1Kingaku5EKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5EKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku5EKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku5F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku5F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku5F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku5_1X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5_1XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5_1XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku5_1X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5_1XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku5_1X' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5_1XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku5_1D() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5_1DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5_1DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku5_1D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5_1DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku5_1D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5_1DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku5_1E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5_1EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5_1EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku5_1E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5_1EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku5_1E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5_1EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku5_1F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5_1FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5_1FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku5_1F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5_1FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku5_1F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5_1FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku5_2X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5_2XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5_2XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku5_2X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5_2XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku5_2X' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5_2XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku5_2E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5_2EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5_2EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku5_2E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5_2EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku5_2E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5_2EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku5_2F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5_2FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5_2FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku5_2F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5_2FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku5_2F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku5_2FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku6X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku6XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku6XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku6X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku6XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku6X' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku6XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku6D() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku6DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku6DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku6D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku6DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku6D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku6DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku6E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku6EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku6EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku6E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku6EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku6E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku6EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku6F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku6FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku6FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku6F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku6FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku6F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku6FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku7X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku7XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku7XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku7X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku7XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku7X' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku7XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku7D() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku7DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku7DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku7D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku7DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku7D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku7DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku7E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku7EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku7EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku7E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku7EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku7E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku7EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku7F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku7FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku7FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku7F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku7FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku7F' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku7FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku8X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku8XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku8XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku8X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku8XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku8X' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku8XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku8D() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku8DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku8DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku8D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku8DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku8D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku8DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku8E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku8EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku8EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku8E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku8EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku8E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku8EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku8F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku8FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku8FColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
