Option Strict Off
Option Explicit On

Partial Public Class Shz8perShinkokushoKaniData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_Shz8perShinkokushoKaniRow
        Inherits Global.System.Data.DataRow
        
        '''<summary>
        '''KaniKingaku20 の Getter および Setter
        '''</summary>
        Public Property KaniKingaku20() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku20Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku20Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''KaniKingaku21 の Getter および Setter
        '''</summary>
        Public Property NKaniKingaku21() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku21Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku21Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''KaniKingaku21 の Getter および Setter
        '''</summary>
        Public Property KaniKingaku21() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku21Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku21Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''KaniKingaku22 の Getter および Setter
        '''</summary>
        Public Property NKaniKingaku22() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku22Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku22Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''KaniKingaku22 の Getter および Setter
        '''</summary>
        Public Property KaniKingaku22() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku22Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku22Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''KaniKingaku23 の Getter および Setter
        '''</summary>
        Public Property NKaniKingaku23() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku23Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku23Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''KaniKingaku23 の Getter および Setter
        '''</summary>
        Public Property KaniKingaku23() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku23Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku23Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''KaniKingaku24 の Getter および Setter
        '''</summary>
        Public Property NKaniKingaku24() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku24Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku24Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''KaniKingaku24 の Getter および Setter
        '''</summary>
        Public Property KaniKingaku24() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku24Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku24Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''KaniKingaku25 の Getter および Setter
        '''</summary>
        Public Property NKaniKingaku25() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku25Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku25Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''KaniKingaku25 の Getter および Setter
        '''</summary>
        Public Property KaniKingaku25() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku25Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku25Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''KaniKingaku26 の Getter および Setter
        '''</summary>
        Public Property NKaniKingaku26() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku26Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku26Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''KaniKingaku26 の Getter および Setter
        '''</summary>
        Public Property KaniKingaku26() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku26Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KaniKingaku26Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''KappuKijunYuko の Getter および Setter
        '''</summary>
        Public Property NKappuKijunYuko() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KappuKijunYukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KappuKijunYukoColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''KappuKijunYuko の Getter および Setter
        '''</summary>
        Public Property KappuKijunYuko() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoKani.KappuKijunYukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KappuKijunYukoColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''KappuKijunMuko の Getter および Setter
        '''</summary>
        Public Property NKappuKijunMuko() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KappuKijunMukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KappuKijunMukoColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''KappuKijunMuko の Getter および Setter
        '''</summary>
        Public Property KappuKijunMuko() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoKani.KappuKijunMukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KappuKijunMukoColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NobebaraiKijunYuko の Getter および Setter
        '''</summary>
        Public Property NNobebaraiKijunYuko() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.NobebaraiKijunYukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.NobebaraiKijunYukoColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NobebaraiKijunYuko の Getter および Setter
        '''</summary>
        Public Property NobebaraiKijunYuko() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoKani.NobebaraiKijunYukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.NobebaraiKijunYukoColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NobebaraiKijunMuko の Getter および Setter
        '''</summary>
        Public Property NNobebaraiKijunMuko() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.NobebaraiKijunMukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.NobebaraiKijunMukoColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''NobebaraiKijunMuko の Getter および Setter
        '''</summary>
        Public Property NobebaraiKijunMuko() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoKani.NobebaraiKijunMukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.NobebaraiKijunMukoColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''KojiShinkoKijunYuko の Getter および Setter
        '''</summary>
        Public Property NKojiShinkoKijunYuko() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KojiShinkoKijunYukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KojiShinkoKijunYukoColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''KojiShinkoKijunYuko の Getter および Setter
        '''</summary>
        Public Property KojiShinkoKijunYuko() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoKani.KojiShinkoKijunYukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KojiShinkoKijunYukoColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''KojiShinkoKijunMuko の Getter および Setter
        '''</summary>
        Public Property NKojiShinkoKijunMuko() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KojiShinkoKijunMukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KojiShinkoKijunMukoColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''KojiShinkoKijunMuko の Getter および Setter
        '''</summary>
        Public Property KojiShinkoKijunMuko() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoKani.KojiShinkoKijunMukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KojiShinkoKijunMukoColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''GenkinShugiYuko の Getter および Setter
        '''</summary>
        Public Property NGenkinShugiYuko() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.GenkinShugiYukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.GenkinShugiYukoColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''GenkinShugiYuko の Getter および Setter
        '''</summary>
        Public Property GenkinShugiYuko() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoKani.GenkinShugiYukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.GenkinShugiYukoColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''GenkinShugiMuko の Getter および Setter
        '''</summary>
        Public Property NGenkinShugiMuko() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.GenkinShugiMukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.GenkinShugiMukoColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''GenkinShugiMuko の Getter および Setter
        '''</summary>
        Public Property GenkinShugiMuko() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoKani.GenkinShugiMukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.GenkinShugiMukoColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''TokureiYuko の Getter および Setter
        '''</summary>
        Public Property NTokureiYuko() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.TokureiYukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.TokureiYukoColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''TokureiYuko の Getter および Setter
        '''</summary>
        Public Property TokureiYuko() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoKani.TokureiYukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.TokureiYukoColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''TokureiMuko の Getter および Setter
        '''</summary>
        Public Property NTokureiMuko() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.TokureiMukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.TokureiMukoColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''TokureiMuko の Getter および Setter
        '''</summary>
        Public Property TokureiMuko() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoKani.TokureiMukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.TokureiMukoColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''KazeiUriage1Kingaku の Getter および Setter
        '''</summary>
        Public Property NKazeiUriage1Kingaku() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage1KingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage1KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''KazeiUriage1Kingaku の Getter および Setter
        '''</summary>
        Public Property KazeiUriage1Kingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage1KingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage1KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''KazeiUriage1KingakuKbn の Getter および Setter
        '''</summary>
        Public Property NKazeiUriage1KingakuKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage1KingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage1KingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''KazeiUriage1KingakuKbn の Getter および Setter
        '''</summary>
        Public Property KazeiUriage1KingakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage1KingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage1KingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''KazeiUriage1Rate の Getter および Setter
        '''</summary>
        Public Property NKazeiUriage1Rate() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage1RateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage1RateColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''KazeiUriage1Rate の Getter および Setter
        '''</summary>
        Public Property KazeiUriage1Rate() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage1RateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage1RateColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''KazeiUriage1RateKbn の Getter および Setter
        '''</summary>
        Public Property NKazeiUriage1RateKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage1RateKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage1RateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''KazeiUriage1RateKbn の Getter および Setter
        '''</summary>
        Public Property KazeiUriage1RateKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage1RateKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage1RateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''KazeiUriage2Kingaku の Getter および Setter
        '''</summary>
        Public Property NKazeiUriage2Kingaku() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage2KingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage2KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''KazeiUriage2Kingaku の Getter および Setter
        '''</summary>
        Public Property KazeiUriage2Kingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage2KingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage2KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''KazeiUriage2KingakuKbn の Getter および Setter
        '''</summary>
        Public Property NKazeiUriage2KingakuKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage2KingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage2KingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''KazeiUriage2KingakuKbn の Getter および Setter
        '''</summary>
        Public Property KazeiUriage2KingakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage2KingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage2KingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''KazeiUriage2Rate の Getter および Setter
        '''</summary>
        Public Property NKazeiUriage2Rate() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage2RateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage2RateColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''KazeiUriage2Rate の Getter および Setter
        '''</summary>
        Public Property KazeiUriage2Rate() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage2RateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage2RateColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''KazeiUriage2RateKbn の Getter および Setter
        '''</summary>
        Public Property NKazeiUriage2RateKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage2RateKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage2RateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''KazeiUriage2RateKbn の Getter および Setter
        '''</summary>
        Public Property KazeiUriage2RateKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage2RateKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage2RateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''KazeiUriage3Kingaku の Getter および Setter
        '''</summary>
        Public Property NKazeiUriage3Kingaku() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage3KingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage3KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''KazeiUriage3Kingaku の Getter および Setter
        '''</summary>
        Public Property KazeiUriage3Kingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage3KingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage3KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''KazeiUriage3KingakuKbn の Getter および Setter
        '''</summary>
        Public Property NKazeiUriage3KingakuKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage3KingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage3KingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''KazeiUriage3KingakuKbn の Getter および Setter
        '''</summary>
        Public Property KazeiUriage3KingakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage3KingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage3KingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''KazeiUriage3Rate の Getter および Setter
        '''</summary>
        Public Property NKazeiUriage3Rate() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage3RateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage3RateColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
