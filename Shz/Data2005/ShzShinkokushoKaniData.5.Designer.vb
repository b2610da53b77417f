Option Strict Off
Option Explicit On

Partial Public Class ShzShinkokushoKaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzShinkokushoKaniRow
        Inherits Global.System.Data.DataRow
        
        Public Property NKappuKijunMuko() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KappuKijunMukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KappuKijunMukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KappuKijunMuko() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzShinkokushoKani.KappuKijunMukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KappuKijunMukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNobebaraiKijunYuko() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.NobebaraiKijunYukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.NobebaraiKijunYukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NobebaraiKijunYuko() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzShinkokushoKani.NobebaraiKijunYukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.NobebaraiKijunYukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNobebaraiKijunMuko() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.NobebaraiKijunMukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.NobebaraiKijunMukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NobebaraiKijunMuko() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzShinkokushoKani.NobebaraiKijunMukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.NobebaraiKijunMukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKojiShinkoKijunYuko() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KojiShinkoKijunYukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KojiShinkoKijunYukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojiShinkoKijunYuko() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzShinkokushoKani.KojiShinkoKijunYukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KojiShinkoKijunYukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKojiShinkoKijunMuko() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KojiShinkoKijunMukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KojiShinkoKijunMukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojiShinkoKijunMuko() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzShinkokushoKani.KojiShinkoKijunMukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KojiShinkoKijunMukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NGenkinShugiYuko() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.GenkinShugiYukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.GenkinShugiYukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GenkinShugiYuko() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzShinkokushoKani.GenkinShugiYukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.GenkinShugiYukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NGenkinShugiMuko() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.GenkinShugiMukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.GenkinShugiMukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GenkinShugiMuko() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzShinkokushoKani.GenkinShugiMukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.GenkinShugiMukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NTokureiYuko() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.TokureiYukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.TokureiYukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokureiYuko() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzShinkokushoKani.TokureiYukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.TokureiYukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NTokureiMuko() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.TokureiMukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.TokureiMukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokureiMuko() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzShinkokushoKani.TokureiMukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.TokureiMukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKazeiUriage1Kingaku() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KazeiUriage1KingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KazeiUriage1KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage1Kingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoKani.KazeiUriage1KingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KazeiUriage1KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKazeiUriage1Rate() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KazeiUriage1RateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KazeiUriage1RateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage1Rate() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoKani.KazeiUriage1RateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KazeiUriage1RateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKazeiUriage1RateKbn() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KazeiUriage1RateKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KazeiUriage1RateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage1RateKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzShinkokushoKani.KazeiUriage1RateKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KazeiUriage1RateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKazeiUriage2Kingaku() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KazeiUriage2KingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KazeiUriage2KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage2Kingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoKani.KazeiUriage2KingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KazeiUriage2KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKazeiUriage2Rate() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KazeiUriage2RateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KazeiUriage2RateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage2Rate() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoKani.KazeiUriage2RateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KazeiUriage2RateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKazeiUriage2RateKbn() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KazeiUriage2RateKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KazeiUriage2RateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage2RateKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzShinkokushoKani.KazeiUriage2RateKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KazeiUriage2RateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKazeiUriage3Kingaku() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KazeiUriage3KingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KazeiUriage3KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage3Kingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoKani.KazeiUriage3KingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KazeiUriage3KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKazeiUriage3Rate() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KazeiUriage3RateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KazeiUriage3RateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage3Rate() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoKani.KazeiUriage3RateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KazeiUriage3RateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKazeiUriage3RateKbn() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KazeiUriage3RateKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KazeiUriage3RateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage3RateKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzShinkokushoKani.KazeiUriage3RateKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KazeiUriage3RateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKazeiUriage4Kingaku() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KazeiUriage4KingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KazeiUriage4KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage4Kingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoKani.KazeiUriage4KingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KazeiUriage4KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKazeiUriage4Rate() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KazeiUriage4RateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KazeiUriage4RateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage4Rate() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoKani.KazeiUriage4RateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KazeiUriage4RateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKazeiUriage4RateKbn() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KazeiUriage4RateKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KazeiUriage4RateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage4RateKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzShinkokushoKani.KazeiUriage4RateKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KazeiUriage4RateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKazeiUriage5Kingaku() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KazeiUriage5KingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KazeiUriage5KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage5Kingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoKani.KazeiUriage5KingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KazeiUriage5KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKazeiUriage5Rate() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KazeiUriage5RateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KazeiUriage5RateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage5Rate() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoKani.KazeiUriage5RateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KazeiUriage5RateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKazeiUriage5RateKbn() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KazeiUriage5RateKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KazeiUriage5RateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage5RateKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzShinkokushoKani.KazeiUriage5RateKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KazeiUriage5RateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKazeiUriagekei() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KazeiUriagekeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KazeiUriagekeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriagekei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoKani.KazeiUriagekeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KazeiUriagekeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKazeiUriagekeiKbn() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KazeiUriagekeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KazeiUriagekeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriagekeiKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzShinkokushoKani.KazeiUriagekeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KazeiUriagekeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NTokureitekiyoYuko() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.TokureitekiyoYukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.TokureitekiyoYukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokureitekiyoYuko() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzShinkokushoKani.TokureitekiyoYukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.TokureitekiyoYukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NTokureitekiyoMuko() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.TokureitekiyoMukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.TokureitekiyoMukoColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
