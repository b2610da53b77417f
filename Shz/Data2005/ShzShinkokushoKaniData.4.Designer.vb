Option Strict Off
Option Explicit On

Partial Public Class ShzShinkokushoKaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzShinkokushoKaniRow
        Inherits Global.System.Data.DataRow
        
        Public Property KaniKingaku3() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoKani.KaniKingaku3Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku3Kbn() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KaniKingaku3KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku3KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku3Kbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzShinkokushoKani.KaniKingaku3KbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku3KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku4() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KaniKingaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku4() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoKani.KaniKingaku4Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku4Kbn() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KaniKingaku4KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku4KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku4Kbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzShinkokushoKani.KaniKingaku4KbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku4KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku5() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KaniKingaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku5() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoKani.KaniKingaku5Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku5Kbn() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KaniKingaku5KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku5KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku5Kbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzShinkokushoKani.KaniKingaku5KbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku5KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku6() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KaniKingaku6Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku6() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoKani.KaniKingaku6Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku7() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KaniKingaku7Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku7() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoKani.KaniKingaku7Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku8() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KaniKingaku8Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku8() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoKani.KaniKingaku8Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku9() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KaniKingaku9Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku9() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoKani.KaniKingaku9Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku10() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KaniKingaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku10() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoKani.KaniKingaku10Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku11() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KaniKingaku11Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku11() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoKani.KaniKingaku11Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku12() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KaniKingaku12Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku12() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoKani.KaniKingaku12Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku13() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KaniKingaku13Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku13() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoKani.KaniKingaku13Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku14() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KaniKingaku14Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku14Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku14() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoKani.KaniKingaku14Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku14Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku15() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KaniKingaku15Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku15Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku15() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoKani.KaniKingaku15Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku15Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku15Kbn() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KaniKingaku15KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku15KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku15Kbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzShinkokushoKani.KaniKingaku15KbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku15KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku16() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KaniKingaku16Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku16Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku16() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoKani.KaniKingaku16Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku16Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku17() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KaniKingaku17Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku17Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku17() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoKani.KaniKingaku17Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku17Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku18() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KaniKingaku18Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku18Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku18() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoKani.KaniKingaku18Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku18Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku19() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KaniKingaku19Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku19Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku19() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoKani.KaniKingaku19Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku19Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku20() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KaniKingaku20Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku20Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku20() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoKani.KaniKingaku20Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku20Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku21() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KaniKingaku21Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku21Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku21() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoKani.KaniKingaku21Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku21Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku22() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KaniKingaku22Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku22Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku22() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoKani.KaniKingaku22Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku22Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku23() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KaniKingaku23Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku23Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku23() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoKani.KaniKingaku23Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku23Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku24() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KaniKingaku24Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku24Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku24() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoKani.KaniKingaku24Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku24Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku25() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KaniKingaku25Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku25Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku25() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoKani.KaniKingaku25Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku25Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku26() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KaniKingaku26Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku26Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku26() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoKani.KaniKingaku26Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KaniKingaku26Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKappuKijunYuko() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KappuKijunYukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KappuKijunYukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KappuKijunYuko() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzShinkokushoKani.KappuKijunYukoColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KappuKijunYukoColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
