Option Strict Off
Option Explicit On

Partial Public Class ShzVR051Fhyo2_2IppanData
    'DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR051Fhyo2_2IppanRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku10BKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku10BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku10BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku10BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku10BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku10BKbn' の値は DBNull " & _ 
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku10BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku10C() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku10CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku10CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku10C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku10CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku10C' の値は DBNull " & _ 
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku10CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku10CKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku10CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku10CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku10CKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku10CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku10CKbn' の値は DBNull " & _ 
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku10CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku10X() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku10XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku10XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku10X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku10XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku10X' の値は DBNull " & _ 
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku10XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku11A() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku11AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku11AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku11A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku11AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku11A' の値は DBNull " & _ 
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku11AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku11B() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku11BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku11BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku11B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku11BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku11B' の値は DBNull " & _ 
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku11BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku11C() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku11CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku11CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku11C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku11CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku11C' の値は DBNull " & _ 
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku11CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku11X() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku11XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku11XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku11X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku11XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku11X' の値は DBNull " & _ 
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku11XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku12A() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku12AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku12AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku12A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku12AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku12A' の値は DBNull " & _ 
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku12AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku12AKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku12AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku12AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku12AKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku12AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku12AKbn' の値は DBNul" & _ 
                            "l です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku12AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku12B() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku12BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku12BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku12B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku12BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku12B' の値は DBNull " & _ 
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku12BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku12BKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku12BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku12BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku12BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku12BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku12BKbn' の値は DBNul" & _ 
                            "l です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku12BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku12C() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku12CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku12CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku12C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku12CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku12C' の値は DBNull " & _ 
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku12CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku12CKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku12CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku12CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku12CKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku12CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku12CKbn' の値は DBNul" & _ 
                            "l です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku12CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku12X() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku12XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku12XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku12X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku12XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku12X' の値は DBNull " & _ 
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku12XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku13C() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku13CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku13CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku13C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku13CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku13C' の値は DBNull " & _ 
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku13CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku13X() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku13XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku13XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku13X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku13XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku13X' の値は DBNull " & _ 
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku13XColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku14C() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku14CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku14CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku14C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku14CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku14C' の値は DBNull " & _ 
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku14CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku14CKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku14CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku14CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku14CKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku14CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku14CKbn' の値は DBNul" & _ 
                            "l です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku14CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku14X() As Object
            Get
                Return Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku14XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku14XColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku14X() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku14XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku14X' の値は DBNull " & _ 
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051Fhyo2_2Ippan.Fhyo2_2Kingaku14XColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
