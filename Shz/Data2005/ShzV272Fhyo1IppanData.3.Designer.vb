Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Partial Public Class ShzV272Fhyo1IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzV272Fhyo1IppanRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JimushoID() As String
            Get
                Return NullReplace.NStr(Me.NJimushoID)
            End Get
            Set
                Me.NJimushoID = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NaibuID() As Integer
            Get
                Return NullReplace.NInt(Me.NNaibuID)
            End Get
            Set
                Me.NNaibuID = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku1A() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku1AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku1AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku1A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me.NFhyo1Kingaku1A)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku1A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFhyo1Kingaku1A = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku1AKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku1AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku1AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku1AKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me.NFhyo1Kingaku1AKbn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku1AKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFhyo1Kingaku1AKbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku1B() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku1BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku1BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku1B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me.NFhyo1Kingaku1B)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku1B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFhyo1Kingaku1B = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku1BKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku1BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku1BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku1BKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me.NFhyo1Kingaku1BKbn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku1BKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFhyo1Kingaku1BKbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku1C() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku1CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku1CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku1C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me.NFhyo1Kingaku1C)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku1C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFhyo1Kingaku1C = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku1CKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku1CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku1CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku1CKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me.NFhyo1Kingaku1CKbn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku1CKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFhyo1Kingaku1CKbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku1D() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku1DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku1DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku1D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me.NFhyo1Kingaku1D)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku1D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFhyo1Kingaku1D = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku1_1A() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku1_1AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku1_1AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku1_1A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me.NFhyo1Kingaku1_1A)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku1_1A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFhyo1Kingaku1_1A = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku1_1AKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku1_1AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku1_1AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku1_1AKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me.NFhyo1Kingaku1_1AKbn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku1_1AKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me.NFhyo1Kingaku1_1AKbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku1_1B() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku1_1BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku1_1BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku1_1B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me.NFhyo1Kingaku1_1B)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku1_1B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFhyo1Kingaku1_1B = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku1_1BKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku1_1BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku1_1BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku1_1BKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me.NFhyo1Kingaku1_1BKbn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku1_1BKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me.NFhyo1Kingaku1_1BKbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku1_1C() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku1_1CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku1_1CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku1_1C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me.NFhyo1Kingaku1_1C)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku1_1C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFhyo1Kingaku1_1C = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku1_1CKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku1_1CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku1_1CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku1_1CKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me.NFhyo1Kingaku1_1CKbn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku1_1CKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me.NFhyo1Kingaku1_1CKbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku1_1D() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku1_1DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku1_1DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku1_1D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me.NFhyo1Kingaku1_1D)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku1_1D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFhyo1Kingaku1_1D = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku1_2C() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku1_2CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku1_2CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku1_2C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me.NFhyo1Kingaku1_2C)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku1_2C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFhyo1Kingaku1_2C = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku1_2CKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku1_2CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku1_2CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku1_2CKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me.NFhyo1Kingaku1_2CKbn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku1_2CKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me.NFhyo1Kingaku1_2CKbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku1_2D() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku1_2DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku1_2DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku1_2D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me.NFhyo1Kingaku1_2D)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku1_2D' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFhyo1Kingaku1_2D = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku2A() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku2AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku2AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku2A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me.NFhyo1Kingaku2A)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku2A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFhyo1Kingaku2A = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku2AKbn() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku2AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku2AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo1Kingaku2AKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me.NFhyo1Kingaku2AKbn)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo1Ippan' にある列 'Fhyo1Kingaku2AKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me.NFhyo1Kingaku2AKbn = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo1Kingaku2B() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku2BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo1Ippan.Fhyo1Kingaku2BColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
