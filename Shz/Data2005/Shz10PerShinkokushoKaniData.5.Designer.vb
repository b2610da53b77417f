Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005.Shz10PerShinkokushoKaniData

Partial Public Class Shz10PerShinkokushoKaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerShinkokushoKaniRow
        Inherits Global.System.Data.DataRow
        
        Public Property KaniKingaku9() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku9Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KaniKingaku9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku10() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku10() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku10Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KaniKingaku10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku11() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku11Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku11() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku11Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KaniKingaku11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku12() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku12Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku12() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku12Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KaniKingaku12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku13() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku13Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku13() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku13Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KaniKingaku13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku14() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku14Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku14Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku14() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku14Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KaniKingaku14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku14Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku15() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku15Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku15Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku15() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku15Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KaniKingaku15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku15Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku15Kbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku15KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku15KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku15Kbn() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku15KbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KaniKingaku15Kbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku15KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku16() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku16Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku16Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku16() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku16Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KaniKingaku16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku16Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku17() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku17Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku17Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku17() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku17Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KaniKingaku17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku17Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku17Kbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku17KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku17KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku17Kbn() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku17KbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KaniKingaku17Kbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku17KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku18() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku18Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku18Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku18() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku18Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KaniKingaku18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku18Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku18Kbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku18KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku18KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku18Kbn() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku18KbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KaniKingaku18Kbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku18KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku19() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku19Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku19Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku19() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku19Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KaniKingaku19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku19Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku20() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku20Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku20Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku20() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku20Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KaniKingaku20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku20Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku21() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku21Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku21Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku21() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku21Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KaniKingaku21' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku21Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku22() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku22Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku22Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku22() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku22Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KaniKingaku22' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku22Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku23() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku23Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku23Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku23() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku23Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KaniKingaku23' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku23Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku24() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku24Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku24Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku24() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku24Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KaniKingaku24' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku24Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku25() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku25Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku25Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku25() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku25Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KaniKingaku25' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku25Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku26() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku26Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku26Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku26() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku26Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KaniKingaku26' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku26Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku26Kbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku26KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku26KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku26Kbn() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku26KbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KaniKingaku26Kbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KaniKingaku26KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKappuKijunYuko() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KappuKijunYukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KappuKijunYukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KappuKijunYuko() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoKani.KappuKijunYukoColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KappuKijunYuko' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KappuKijunYukoColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
