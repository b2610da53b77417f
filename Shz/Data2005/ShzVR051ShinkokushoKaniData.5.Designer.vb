Partial Public Class ShzVR051ShinkokushoKaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR051ShinkokushoKaniRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku9() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku9Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku9() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KaniKingaku9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku10() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku10() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KaniKingaku10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku11() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku11Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku11() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KaniKingaku11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku12() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku12Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku12() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KaniKingaku12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku13() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku13Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku13() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KaniKingaku13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku14() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku14Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku14Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku14() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku14Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KaniKingaku14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku14Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku15() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku15Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku15Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku15() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku15Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KaniKingaku15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku15Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku15Kbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku15KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku15KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku15Kbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku15KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KaniKingaku15Kbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku15KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku16() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku16Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku16Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku16() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku16Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KaniKingaku16' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku16Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku17() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku17Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku17Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku17() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku17Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KaniKingaku17' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku17Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku17Kbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku17KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku17KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku17Kbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku17KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KaniKingaku17Kbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku17KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku18() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku18Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku18Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku18() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku18Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KaniKingaku18' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku18Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku18Kbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku18KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku18KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku18Kbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku18KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KaniKingaku18Kbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku18KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku19() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku19Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku19Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku19() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku19Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KaniKingaku19' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku19Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku20() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku20Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku20Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku20() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku20Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KaniKingaku20' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku20Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku21() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku21Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku21Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku21() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku21Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KaniKingaku21' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku21Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku22() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku22Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku22Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku22() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku22Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KaniKingaku22' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku22Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku23() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku23Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku23Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku23() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku23Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KaniKingaku23' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku23Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku24() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku24Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku24Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku24() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku24Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KaniKingaku24' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku24Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku25() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku25Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku25Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku25() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku25Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KaniKingaku25' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku25Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku26() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku26Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku26Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku26() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku26Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KaniKingaku26' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku26Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKaniKingaku26Kbn() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku26KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku26KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku26Kbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku26KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR051ShinkokushoKani' にある列 'KaniKingaku26Kbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KaniKingaku26KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKappuKijunYuko() As Object
            Get
                Return Me(Me.tableT_ShzVR051ShinkokushoKani.KappuKijunYukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR051ShinkokushoKani.KappuKijunYukoColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
