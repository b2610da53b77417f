Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ShzV272Fhyo2_2IppanData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_ShzV272Fhyo2_2IppanRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku12C() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku12CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku12CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku12C() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku12CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku12C' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku12CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku12D() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku12DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku12DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku12D() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku12DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku12D' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku12DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku13A() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku13AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku13AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku13A() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku13AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku13A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku13AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku13B() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku13BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku13BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku13B() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku13BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku13B' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku13BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku13C() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku13CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku13CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku13C() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku13CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku13C' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku13CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku13D() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku13DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku13DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku13D() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku13DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku13D' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku13DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku14A() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku14AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku14AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku14A() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku14AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku14A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku14AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku14B() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku14BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku14BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku14B() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku14BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku14B' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku14BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku14C() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku14CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku14CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku14C() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku14CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku14C' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku14CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku14D() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku14DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku14DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku14D() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku14DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku14D' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku14DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku15A() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku15AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku15AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku15A() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku15AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku15A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku15AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku15B() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku15BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku15BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku15B() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku15BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku15B' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku15BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku15C() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku15CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku15CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku15C() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku15CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku15C' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku15CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku15D() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku15DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku15DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku15D() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku15DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku15D' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku15DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku16A() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku16AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku16AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku16A() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku16AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku16A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku16AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku16B() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku16BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku16BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku16B() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku16BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku16B' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku16BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku16C() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku16CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku16CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku16C() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku16CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku16C' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku16CColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku16D() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku16DColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku16DColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku16D() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku16DColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku16D' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku16DColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku17A() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku17AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku17AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku17A() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku17AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku17A' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku17AColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku17B() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku17BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku17BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2_2Kingaku17B() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku17BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku17B' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku17BColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku17C() As Object
            Get
                Return Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku17CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272Fhyo2_2Ippan.Fhyo2_2Kingaku17CColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
