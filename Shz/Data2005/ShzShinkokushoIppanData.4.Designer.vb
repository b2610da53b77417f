Option Strict Off
Option Explicit On

Partial Public Class ShzShinkokushoIppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzShinkokushoIppanRow
        Inherits Global.System.Data.DataRow
        
        Public Property IppanKingaku4Kbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku4KbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku4KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NIppanKingaku5() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku5() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku5Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NIppanKingaku6() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku6Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku6() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku6Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NIppanKingaku7() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku7Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku7() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku7Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NIppanKingaku8() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku8Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku8() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku8Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NIppanKingaku9() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku9Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku9() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku9Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NIppanKingaku10() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku10() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku10Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NIppanKingaku11() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku11Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku11() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku11Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NIppanKingaku12() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku12Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku12() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku12Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NIppanKingaku13() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku13Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku13() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku13Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NIppanKingaku14() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku14Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku14Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku14() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku14Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku14Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NIppanKingaku15() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku15Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku15Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku15() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku15Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku15Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NIppanKingaku15Kbn() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku15KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku15KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku15Kbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku15KbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku15KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NIppanKingaku16() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku16Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku16Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku16() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku16Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku16Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NIppanKingaku16Kbn() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku16KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku16KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku16Kbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku16KbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku16KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NIppanKingaku17() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku17Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku17Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku17() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku17Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku17Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NIppanKingaku18() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku18Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku18Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku18() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku18Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku18Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NIppanKingaku19() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku19Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku19Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku19() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku19Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku19Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NIppanKingaku20() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku20Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku20Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku20() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku20Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku20Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NIppanKingaku21() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku21Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku21Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku21() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku21Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku21Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NIppanKingaku22() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku22Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku22Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku22() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku22Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku22Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NIppanKingaku23() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku23Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku23Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku23() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku23Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku23Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NIppanKingaku24() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku24Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku24Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku24() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku24Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku24Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NIppanKingaku25() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku25Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku25Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku25() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku25Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku25Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NIppanKingaku26() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku26Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku26Column.ColumnName) = value
            End Set
        End Property
        
        Public Property IppanKingaku26() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku26Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.IppanKingaku26Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKappuKijunYuko() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.KappuKijunYukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.KappuKijunYukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KappuKijunYuko() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzShinkokushoIppan.KappuKijunYukoColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.KappuKijunYukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKappuKijunMuko() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.KappuKijunMukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.KappuKijunMukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KappuKijunMuko() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzShinkokushoIppan.KappuKijunMukoColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.KappuKijunMukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNobebaraiKijunYuko() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.NobebaraiKijunYukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.NobebaraiKijunYukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NobebaraiKijunYuko() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzShinkokushoIppan.NobebaraiKijunYukoColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.NobebaraiKijunYukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNobebaraiKijunMuko() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.NobebaraiKijunMukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.NobebaraiKijunMukoColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
