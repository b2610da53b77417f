Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class Shz6ShuShinkokushoKaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz6ShuShinkokushoKaniRow
        Inherits Global.System.Data.DataRow
        
        Public Property KaniKingaku6Kbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku6KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KaniKingaku6Kbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku6KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku7() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku7Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku7() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KaniKingaku7' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku8() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku8Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku8() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KaniKingaku8' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku9() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku9Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku9() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KaniKingaku9' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku10() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku10() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KaniKingaku10' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku11() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku11Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku11() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KaniKingaku11' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku12() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku12Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku12() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KaniKingaku12' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku13() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku13Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku13() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KaniKingaku13' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku14() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku14Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku14Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku14() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku14Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KaniKingaku14' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku14Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku15() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku15Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku15Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku15() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku15Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KaniKingaku15' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku15Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku15Kbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku15KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku15KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku15Kbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku15KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KaniKingaku15Kbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku15KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku16() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku16Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku16Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku16() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku16Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KaniKingaku16' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku16Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku17() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku17Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku17Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku17() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku17Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KaniKingaku17' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku17Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku17Kbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku17KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku17KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku17Kbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku17KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KaniKingaku17Kbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku17KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku18() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku18Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku18Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku18() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku18Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KaniKingaku18' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku18Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku18Kbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku18KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku18KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku18Kbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku18KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KaniKingaku18Kbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku18KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku19() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku19Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku19Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku19() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku19Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KaniKingaku19' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku19Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku20() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku20Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku20Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku20() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku20Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KaniKingaku20' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku20Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku21() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku21Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku21Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku21() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku21Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KaniKingaku21' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku21Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku22() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku22Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku22Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku22() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku22Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KaniKingaku22' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku22Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku23() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku23Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku23Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku23() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku23Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KaniKingaku23' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku23Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku24() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku24Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku24Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku24() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku24Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'KaniKingaku24' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku24Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku25() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku25Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku25Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
