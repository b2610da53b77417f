Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class Shz10PerFhyo2_1IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerFhyo2_1IppanRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku9DKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku9DKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku9DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku9DKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku9DKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku9DKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku9DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku9E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku9EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku9EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku9E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku9EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku9E' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku9EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku9EKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku9EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku9EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku9EKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku9EKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku9EKbn' の値は DBNull" & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku9EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku9F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku9FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku9FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku9F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku9FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku9F' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku9FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku10X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku10XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku10XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku10X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku10XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku10X' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku10XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku10D() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku10DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku10DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku10D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku10DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku10D' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku10DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku10DKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku10DKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku10DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku10DKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku10DKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku10DKbn' の値は DBNu" & _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku10DKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku10E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku10EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku10EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku10E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku10EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku10E' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku10EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku10EKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku10EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku10EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku10EKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku10EKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku10EKbn' の値は DBNu" & _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku10EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku10F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku10FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku10FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku10F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku10FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku10F' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku10FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku11X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku11XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku11XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku11X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku11XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku11X' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku11XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku11E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku11EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku11EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku11E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku11EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku11E' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku11EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku11F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku11FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku11FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku11F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku11FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku11F' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku11FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku12X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku12XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku12XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku12X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku12XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku12X' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku12XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku12E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku12EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku12EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku12E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku12EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku12E' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku12EColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku12EKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku12EKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku12EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku12EKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku12EKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku12EKbn' の値は DBNu" & _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku12EKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku12F() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku12FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku12FColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku12F() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku12FColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku12F' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku12FColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku13X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku13XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku13XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku13X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku13XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku13X' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku13XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku13D() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku13DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku13DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku13D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku13DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku13D' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku13DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_1Kingaku13E() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku13EColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku13EColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_1Kingaku13E() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku13EColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo2_1Ippan' にある列 'Fhyo2_1Kingaku13E' の値は DBNull で" & _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo2_1Ippan.Fhyo2_1Kingaku13EColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
