Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class Shz10PerShinkokushoIppanData
	Inherits Global.System.Data.DataSet
	
    Partial Public Class T_Shz10PerShinkokushoIppanRow
        Inherits Global.System.Data.DataRow
        
        Public Property IppanKingaku13() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'IppanKingaku13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIppanKingaku14() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku14Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku14Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku14() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku14Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'IppanKingaku14' の値は DBNull " &  _
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku14Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIppanKingaku15() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku15Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku15Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku15() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku15Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'IppanKingaku15' の値は DBNull " &  _
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku15Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIppanKingaku15Kbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku15KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku15KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku15Kbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku15KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'IppanKingaku15Kbn' の値は " &  _
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku15KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIppanKingaku16() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku16Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku16Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku16() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku16Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'IppanKingaku16' の値は DBNull " &  _
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku16Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIppanKingaku16Kbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku16KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku16KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku16Kbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku16KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'IppanKingaku16Kbn' の値は " &  _
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku16KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIppanKingaku17() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku17Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku17Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku17() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku17Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'IppanKingaku17' の値は DBNull " &  _
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku17Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIppanKingaku17Kbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku17KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku17KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku17Kbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku17KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'IppanKingaku17Kbn' の値は " &  _
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku17KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIppanKingaku18() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku18Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku18Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku18() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku18Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'IppanKingaku18' の値は DBNull " &  _
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku18Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIppanKingaku18Kbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku18KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku18KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku18Kbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku18KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'IppanKingaku18Kbn' の値は " &  _
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku18KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIppanKingaku19() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku19Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku19Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku19() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku19Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'IppanKingaku19' の値は DBNull " &  _
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku19Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIppanKingaku20() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku20Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku20Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku20() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku20Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'IppanKingaku20' の値は DBNull " &  _
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku20Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIppanKingaku21() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku21Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku21Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku21() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku21Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'IppanKingaku21' の値は DBNull " &  _
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku21Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIppanKingaku22() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku22Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku22Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku22() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku22Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'IppanKingaku22' の値は DBNull " &  _
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku22Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIppanKingaku23() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku23Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku23Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku23() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku23Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'IppanKingaku23' の値は DBNull " &  _
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku23Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIppanKingaku24() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku24Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku24Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku24() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku24Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'IppanKingaku24' の値は DBNull " &  _
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku24Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIppanKingaku25() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku25Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku25Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku25() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku25Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'IppanKingaku25' の値は DBNull " &  _
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku25Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIppanKingaku26() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku26Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku26Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku26() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku26Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'IppanKingaku26' の値は DBNull " &  _
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku26Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIppanKingaku26Kbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku26KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku26KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku26Kbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku26KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'IppanKingaku26Kbn' の値は DBN" &  _
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku26KbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKappuKijunYuko() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.KappuKijunYukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.KappuKijunYukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KappuKijunYuko() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoIppan.KappuKijunYukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'KappuKijunYuko' の値は DBNull " &  _
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.KappuKijunYukoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKappuKijunMuko() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.KappuKijunMukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.KappuKijunMukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KappuKijunMuko() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoIppan.KappuKijunMukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'KappuKijunMuko' の値は DBNull " &  _
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.KappuKijunMukoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNobebaraiKijunYuko() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.NobebaraiKijunYukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.NobebaraiKijunYukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NobebaraiKijunYuko() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoIppan.NobebaraiKijunYukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'NobebaraiKijunYuko' の値は DBN" &  _
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.NobebaraiKijunYukoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNobebaraiKijunMuko() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoIppan.NobebaraiKijunMukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoIppan.NobebaraiKijunMukoColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
