Option Strict Off
Option Explicit On

Partial Public Class Shz8perShinkokushoKaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz8perShinkokushoKaniRow
        Inherits Global.System.Data.DataRow
        
        Public Property KaniKingaku1() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku1Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku1KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku1Kbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku1KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku2() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku2() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku2Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku2KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku2Kbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku2KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku3() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku3() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku3Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku3KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku3KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku3Kbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku3KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku3KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku4() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku4() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku4Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku4KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku4KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku4Kbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku4KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku4KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku5() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku5() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku5Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku5KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku5KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku5Kbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku5KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku5KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku6() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku6Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku6() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku6Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku6KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku6KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku6Kbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku6KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku6KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku7() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku7Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku7() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku8() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku8Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku8() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku9() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku9Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku9() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku10() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku10() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku11() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku11Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku11() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku12() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku12Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku12() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku13() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku13Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku13() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku14() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku14Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku14Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku14() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku14Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku14Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku15() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku15Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku15Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku15() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku15Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku15Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku15Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku15KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku15KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku15Kbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku15KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku15KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku16() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku16Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku16Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku16() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku16Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku16Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku17() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku17Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku17Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku17() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku17Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku17Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku17Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku17KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku17KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku17Kbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku17KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku17KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku18() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku18Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku18Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku18() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku18Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku18Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku18Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku18KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku18KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku18Kbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku18KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku18KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku19() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku19Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku19Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KaniKingaku19() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku19Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku19Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKaniKingaku20() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku20Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku20Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
