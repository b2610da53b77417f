Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class Shz6ShuFhyo5_2KaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz6ShuFhyo5_2KaniRow
        Inherits Global.System.Data.DataRow
        
        Public Property Fhyo5_2Kingaku20A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku20AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku20A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku20AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku20AKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku20AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku20AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku20AKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku20AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku20AKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku20AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku20B() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku20BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku20BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku20B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku20BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku20B' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku20BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku20BKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku20BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku20BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku20BKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku20BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku20BKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku20BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku20C() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku20CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku20CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku20C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku20CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku20C' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku20CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku20CKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku20CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku20CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku20CKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku20CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku20CKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku20CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku20D() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku20DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku20DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku20D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku20DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku20D' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku20DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku21AMinashi() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21AMinashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21AMinashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku21AMinashi() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21AMinashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku21AMinashi' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21AMinashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku21A() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku21A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku21A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku21AKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku21AKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku21AKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku21BMinashi() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21BMinashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21BMinashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku21BMinashi() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21BMinashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku21BMinashi' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21BMinashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku21B() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku21B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku21B' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku21BKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku21BKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku21BKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku21CMinashi() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21CMinashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21CMinashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku21CMinashi() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21CMinashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku21CMinashi' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21CMinashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku21C() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku21C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku21C' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku21CKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku21CKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku21CKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku21DMinashi() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21DMinashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21DMinashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku21DMinashi() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21DMinashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku21DMinashi' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21DMinashiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku21D() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku21D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku21D' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku22A() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku22AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku22AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku22A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku22AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku22A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku22AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku22AKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku22AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku22AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku22AKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku22AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku22AKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku22AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku22B() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku22BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku22BColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
