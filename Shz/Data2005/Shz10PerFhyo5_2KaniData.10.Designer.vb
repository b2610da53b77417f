Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class Shz10PerFhyo5_2KaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerFhyo5_2KaniRow
        Inherits Global.System.Data.DataRow
        
        Public Property Fhyo5_2Kingaku19A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku19AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku19A' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku19AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku19AKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku19AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku19AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku19AKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku19AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku19AKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku19AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku19B() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku19BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku19BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku19B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku19BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku19B' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku19BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku19BKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku19BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku19BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku19BKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku19BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku19BKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku19BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku19C() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku19CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku19CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku19C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku19CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku19C' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku19CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku19CKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku19CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku19CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku19CKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku19CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku19CKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku19CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku19X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku19XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku19XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku19X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku19XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku19X' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku19XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku20A() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku20AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku20AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku20A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku20AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku20A' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku20AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku20AKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku20AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku20AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku20AKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku20AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku20AKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku20AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku20B() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku20BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku20BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku20B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku20BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku20B' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku20BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku20BKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku20BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku20BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku20BKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku20BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku20BKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku20BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku20C() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku20CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku20CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku20C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku20CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku20C' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku20CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku20CKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku20CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku20CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku20CKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku20CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku20CKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku20CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku20X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku20XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku20XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku20X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku20XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku20X' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku20XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku21AMinashi() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21AMinashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21AMinashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku21AMinashi() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21AMinashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku21AMinashi' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21AMinashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku21A() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku21A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku21A' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku21AKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku21AKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku21AKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku21BMinashi() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21BMinashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21BMinashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku21BMinashi() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21BMinashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku21BMinashi' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21BMinashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku21B() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku21B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku21B' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku21BKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku21BKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku21BKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku21CMinashi() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21CMinashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21CMinashiColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
