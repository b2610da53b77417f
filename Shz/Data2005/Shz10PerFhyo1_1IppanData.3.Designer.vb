Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class Shz10PerFhyo1_1IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerFhyo1_1IppanRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Shz10PerFhyo1_1Ippan = CType(Me.Table,T_Shz10PerFhyo1_1IppanDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return NullReplace.NStr(Me(Me.tableT_Shz10PerFhyo1_1Ippan.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableT_Shz10PerFhyo1_1Ippan.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku1X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku1X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku1X' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku1D() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku1D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku1D' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku1DKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1DKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku1DKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1DKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku1DKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku1E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku1E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku1E' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku1EKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku1EKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1EKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku1EKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku1F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku1F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku1F' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku1_1X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1_1XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1_1XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku1_1X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1_1XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku1_1X' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1_1XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku1_1D() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1_1DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1_1DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku1_1D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1_1DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku1_1D' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1_1DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku1_1DKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1_1DKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1_1DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku1_1DKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1_1DKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku1_1DKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1_1DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku1_1E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1_1EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1_1EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku1_1E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1_1EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku1_1E' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1_1EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku1_1EKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1_1EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1_1EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku1_1EKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1_1EKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku1_1EKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1_1EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku1_1F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1_1FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1_1FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku1_1F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1_1FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku1_1F' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1_1FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku1_2X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1_2XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1_2XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku1_2X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1_2XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku1_2X' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1_2XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku1_2E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1_2EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1_2EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku1_2E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1_2EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku1_2E' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1_2EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku1_2EKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1_2EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1_2EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku1_2EKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1_2EKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku1_2EKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1_2EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku1_2F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1_2FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1_2FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku1_2F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1_2FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku1_2F' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku1_2FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku2X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku2XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku2XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku2X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku2XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku2X' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku2XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku2D() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku2DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku2DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1_1Kingaku2D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku2DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo1_1Ippan' にある列 'Fhyo1_1Kingaku2D' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku2DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1_1Kingaku2DKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku2DKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo1_1Ippan.Fhyo1_1Kingaku2DKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
