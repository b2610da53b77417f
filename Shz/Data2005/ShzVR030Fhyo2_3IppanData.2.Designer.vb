Option Strict Off
Option Explicit On

Partial Public Class ShzVR030Fhyo2_3IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR030Fhyo2_3IppanRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku9AKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku9AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku9AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku9AKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku9AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku9AKbn' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku9AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku9B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku9BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku9BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku9B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku9BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku9B' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku9BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku9BKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku9BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku9BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku9BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku9BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku9BKbn' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku9BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku9C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku9CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku9CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku9C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku9CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku9C' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku9CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku10A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku10AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku10AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku10A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku10AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku10A' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku10AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku10AKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku10AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku10AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku10AKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku10AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku10AKbn' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku10AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku10B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku10BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku10BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku10B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku10BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku10B' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku10BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku10BKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku10BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku10BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku10BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku10BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku10BKbn' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku10BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku10C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku10CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku10CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku10C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku10CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku10C' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku10CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku11B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku11BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku11BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku11B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku11BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku11B' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku11BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku11C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku11CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku11CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku11C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku11CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku11C' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku11CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku12B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku12BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku12BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku12B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku12BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku12B' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku12BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku12BKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku12BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku12BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku12BKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku12BKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku12BKbn' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku12BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku12C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku12CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku12CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku12C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku12CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku12C' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku12CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku13A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku13AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku13AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku13A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku13AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku13A' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku13AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku13B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku13BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku13BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku13B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku13BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku13B' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku13BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku13C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku13CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku13CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku13C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku13CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku13C' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku13CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku14A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku14AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku14AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku14A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku14AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku14A' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku14AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku14B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku14BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku14BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku14B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku14BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku14B' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku14BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_3Kingaku14C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku14CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku14CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_3Kingaku14C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku14CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_3Ippan' にある列 'Fhyo2_3Kingaku14C' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_3Ippan.Fhyo2_3Kingaku14CColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
