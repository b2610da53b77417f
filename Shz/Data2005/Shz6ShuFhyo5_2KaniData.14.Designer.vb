Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class Shz6ShuFhyo5_2KaniData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_Shz6ShuFhyo5_2KaniRow
        Inherits Global.System.Data.DataRow
        
        Public Property Fhyo5_2Kingaku30D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku30DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku30D' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku30DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku31A() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku31AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku31AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku31A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku31AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku31A' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku31AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku31AKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku31AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku31AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku31AKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku31AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku31AKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku31AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku31B() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku31BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku31BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku31B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku31BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku31B' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku31BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku31BKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku31BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku31BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku31BKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku31BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku31BKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku31BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku31C() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku31CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku31CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku31C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku31CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku31C' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku31CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku31CKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku31CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku31CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku31CKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku31CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku31CKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku31CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku31D() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku31DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku31DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku31D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku31DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku31D' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku31DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku32A() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku32AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku32AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku32A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku32AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku32A' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku32AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku32AKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku32AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku32AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku32AKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku32AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku32AKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku32AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku32B() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku32BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku32BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku32B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku32BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku32B' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku32BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku32BKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku32BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku32BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku32BKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku32BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku32BKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku32BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku32C() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku32CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku32CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku32C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku32CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku32C' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku32CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku32CKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku32CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku32CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku32CKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku32CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku32CKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku32CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku32D() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku32DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku32DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku32D() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku32DColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku32D' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku32DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku33A() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku33AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku33AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku33A() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku33AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku33A' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku33AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku33AKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku33AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku33AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku33AKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku33AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku33AKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku33AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku33B() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku33BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku33BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku33B() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku33BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku33B' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku33BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku33BKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku33BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku33BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku33BKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku33BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku33BKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku33BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku33C() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku33CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku33CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_2Kingaku33C() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku33CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'Fhyo5_2Kingaku33C' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku33CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_2Kingaku33CKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku33CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku33CKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
