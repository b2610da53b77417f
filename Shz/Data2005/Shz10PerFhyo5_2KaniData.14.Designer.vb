Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library
Partial Public Class Shz10PerFhyo5_2KaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerFhyo5_2KaniRow
        Inherits Global.System.Data.DataRow
        
        Public Property Fhyo5_2Kingaku29X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku29XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku29X' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku29XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku30A() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku30AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku30AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku30A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku30AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku30A' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku30AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku30AKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku30AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku30AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku30AKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku30AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku30AKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku30AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku30B() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku30BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku30BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku30B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku30BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku30B' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku30BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku30BKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku30BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku30BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku30BKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku30BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku30BKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku30BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku30C() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku30CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku30CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku30C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku30CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku30C' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku30CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku30CKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku30CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku30CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku30CKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku30CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku30CKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku30CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku30X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku30XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku30XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku30X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku30XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku30X' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku30XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku31A() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku31AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku31AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku31A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku31AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku31A' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku31AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku31AKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku31AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku31AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku31AKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku31AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku31AKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku31AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku31B() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku31BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku31BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku31B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku31BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku31B' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku31BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku31BKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku31BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku31BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku31BKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku31BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku31BKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku31BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku31C() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku31CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku31CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku31C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku31CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku31C' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku31CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku31CKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku31CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku31CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku31CKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku31CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku31CKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku31CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku31X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku31XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku31XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku31X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku31XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku31X' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku31XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku32A() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku32AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku32AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku32A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku32AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku32A' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku32AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku32AKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku32AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku32AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku32AKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku32AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku32AKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku32AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku32B() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku32BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku32BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku32B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku32BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku32B' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku32BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku32BKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku32BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku32BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku32BKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku32BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku32BKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku32BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku32C() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku32CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku32CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku32C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku32CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku32C' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku32CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku32CKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku32CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku32CKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
