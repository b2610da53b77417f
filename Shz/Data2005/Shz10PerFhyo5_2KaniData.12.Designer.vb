Option Strict Off
Option Explicit On

Imports System
Imports Jalnorex.Ixvorio.Framework.Library
Partial Public Class Shz10PerFhyo5_2KaniData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_Shz10PerFhyo5_2KaniRow
        Inherits Global.System.Data.DataRow
        
        Public Property Fhyo5_2Kingaku24AKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku24AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku24AKbn' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku24AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku24B() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku24BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku24BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku24B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku24BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku24B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku24BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku24BKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku24BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku24BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku24BKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku24BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku24BKbn' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku24BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku24C() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku24CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku24CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku24C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku24CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku24C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku24CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku24CKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku24CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku24CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku24CKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku24CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku24CKbn' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku24CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku24X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku24XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku24XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku24X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku24XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku24X' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku24XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku25A() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku25AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku25AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku25A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku25AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku25A' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku25AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku25AKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku25AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku25AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku25AKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku25AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku25AKbn' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku25AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku25B() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku25BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku25BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku25B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku25BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku25B' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku25BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku25BKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku25BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku25BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku25BKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku25BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku25BKbn' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku25BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku25C() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku25CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku25CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku25C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku25CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku25C' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku25CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku25CKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku25CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku25CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku25CKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku25CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku25CKbn' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku25CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku25X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku25XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku25XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku25X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku25XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku25X' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku25XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku26A() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku26AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku26AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku26A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku26AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku26A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku26AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku26AKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku26AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku26AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku26AKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku26AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku26AKbn' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku26AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku26B() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku26BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku26BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku26B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku26BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku26B' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku26BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku26BKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku26BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku26BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku26BKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku26BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku26BKbn' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku26BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku26C() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku26CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku26CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku26C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku26CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku26C' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku26CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku26CKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku26CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku26CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku26CKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku26CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku26CKbn' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku26CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku26X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku26XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku26XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku26X() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku26XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'Fhyo5_2Kingaku26X' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku26XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku27A() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku27AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku27AColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
