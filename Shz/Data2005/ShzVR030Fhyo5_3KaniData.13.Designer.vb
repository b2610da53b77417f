Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library.NullReplace


Partial Public Class ShzVR030Fhyo5_3KaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR030Fhyo5_3KaniRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku33AKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku33AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku33AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku33AKbn() As Boolean
            Get
                Try 
                    Return NBool(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku33AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku33AKbn' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku33AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku33B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku33BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku33BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku33B() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku33BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku33B' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku33BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku33BKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku33BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku33BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku33BKbn() As Boolean
            Get
                Try 
                    Return NBool(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku33BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku33BKbn' の値は DBN"& _ 
                            "ull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku33BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku33C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku33CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku33CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku33C() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku33CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku33C' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku33CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku34A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku34AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku34AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku34A() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku34AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku34A' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku34AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku34AKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku34AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku34AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku34AKbn() As Boolean
            Get
                Try 
                    Return NBool(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku34AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku34AKbn' の値は DBN"& _ 
                            "ull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku34AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku34B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku34BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku34BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku34B() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku34BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku34B' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku34BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku34BKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku34BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku34BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku34BKbn() As Boolean
            Get
                Try 
                    Return NBool(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku34BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku34BKbn' の値は DBN"& _ 
                            "ull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku34BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku34C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku34CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku34CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku34C() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku34CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku34C' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku34CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku35A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku35AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku35AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku35A() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku35AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku35A' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku35AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku35AKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku35AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku35AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku35AKbn() As Boolean
            Get
                Try 
                    Return NBool(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku35AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku35AKbn' の値は DBN"& _ 
                            "ull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku35AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku35B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku35BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku35BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku35B() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku35BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku35B' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku35BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku35BKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku35BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku35BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku35BKbn() As Boolean
            Get
                Try 
                    Return NBool(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku35BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku35BKbn' の値は DBN"& _ 
                            "ull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku35BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku35C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku35CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku35CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku35C() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku35CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku35C' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku35CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku36A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku36AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku36AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku36A() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku36AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku36A' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku36AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku36AKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku36AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku36AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku36AKbn() As Boolean
            Get
                Try 
                    Return NBool(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku36AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku36AKbn' の値は DBN"& _ 
                            "ull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku36AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku36B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku36BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku36BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku36B() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku36BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku36B' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku36BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku36BKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku36BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku36BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku36BKbn() As Boolean
            Get
                Try 
                    Return NBool(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku36BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku36BKbn' の値は DBN"& _ 
                            "ull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku36BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku36C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku36CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku36CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku36C() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku36CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku36C' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku36CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo5_3Kingaku37A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku37AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku37AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo5_3Kingaku37A() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku37AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'Fhyo5_3Kingaku37A' の値は DBNull です。"& _ 
                            "",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku37AColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
