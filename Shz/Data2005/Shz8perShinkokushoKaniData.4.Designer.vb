Option Strict Off
Option Explicit On


Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Framework.Data

Imports Jalnorex.Ixvorio.Framework.Library.Attribute


Partial Public Class Shz8perShinkokushoKaniData
	Inherits Global.System.Data.DataSet
	
	Partial Public Class T_Shz8perShinkokushoKaniRow
		Inherits Global.System.Data.DataRow
		
		
		Public Property KazeiUriage3Rate() As Decimal
			Get
				Try
					Return NDec(Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage3RateColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage3RateColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property NKazeiUriage3RateKbn() As Object
			Get
				Return Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage3RateKbnColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage3RateKbnColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property KazeiUriage3RateKbn() As Boolean
			Get
				Try
					Return NBool(Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage3RateKbnColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage3RateKbnColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property NKazeiUriage4Kingaku() As Object
			Get
				Return Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage4KingakuColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage4KingakuColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property KazeiUriage4Kingaku() As Decimal
			Get
				Try
					Return NDec(Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage4KingakuColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage4KingakuColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property NKazeiUriage4KingakuKbn() As Object
			Get
				Return Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage4KingakuKbnColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage4KingakuKbnColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property KazeiUriage4KingakuKbn() As Boolean
			Get
				Try
					Return NBool(Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage4KingakuKbnColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage4KingakuKbnColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property NKazeiUriage4Rate() As Object
			Get
				Return Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage4RateColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage4RateColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property KazeiUriage4Rate() As Decimal
			Get
				Try
					Return NDec(Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage4RateColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage4RateColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property NKazeiUriage4RateKbn() As Object
			Get
				Return Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage4RateKbnColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage4RateKbnColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property KazeiUriage4RateKbn() As Boolean
			Get
				Try
					Return NBool(Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage4RateKbnColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage4RateKbnColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property NKazeiUriage5Kingaku() As Object
			Get
				Return Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage5KingakuColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage5KingakuColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property KazeiUriage5Kingaku() As Decimal
			Get
				Try
					Return NDec(Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage5KingakuColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage5KingakuColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property NKazeiUriage5KingakuKbn() As Object
			Get
				Return Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage5KingakuKbnColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage5KingakuKbnColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property KazeiUriage5KingakuKbn() As Boolean
			Get
				Try
					Return NBool(Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage5KingakuKbnColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage5KingakuKbnColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property NKazeiUriage5Rate() As Object
			Get
				Return Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage5RateColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage5RateColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property KazeiUriage5Rate() As Decimal
			Get
				Try
					Return NDec(Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage5RateColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage5RateColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property NKazeiUriage5RateKbn() As Object
			Get
				Return Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage5RateKbnColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage5RateKbnColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property KazeiUriage5RateKbn() As Boolean
			Get
				Try
					Return NBool(Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage5RateKbnColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriage5RateKbnColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property NKazeiUriagekei() As Object
			Get
				Return Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriagekeiColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriagekeiColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property KazeiUriagekei() As Decimal
			Get
				Try
					Return NDec(Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriagekeiColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriagekeiColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property NKazeiUriagekeiKbn() As Object
			Get
				Return Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriagekeiKbnColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriagekeiKbnColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property KazeiUriagekeiKbn() As Boolean
			Get
				Try
					Return NBool(Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriagekeiKbnColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriagekeiKbnColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property NTokureitekiyoYuko() As Object
			Get
				Return Me(Me.tableT_Shz8perShinkokushoKani.TokureitekiyoYukoColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.TokureitekiyoYukoColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property TokureitekiyoYuko() As Boolean
			Get
				Try
					Return NBool(Me(Me.tableT_Shz8perShinkokushoKani.TokureitekiyoYukoColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.TokureitekiyoYukoColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property NTokureitekiyoMuko() As Object
			Get
				Return Me(Me.tableT_Shz8perShinkokushoKani.TokureitekiyoMukoColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.TokureitekiyoMukoColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property TokureitekiyoMuko() As Boolean
			Get
				Try
					Return NBool(Me(Me.tableT_Shz8perShinkokushoKani.TokureitekiyoMukoColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.TokureitekiyoMukoColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property NKazeiHyojun3PKingaku() As Object
			Get
				Return Me(Me.tableT_Shz8perShinkokushoKani.KazeiHyojun3PKingakuColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.KazeiHyojun3PKingakuColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property KazeiHyojun3PKingaku() As Decimal
			Get
				Try
					Return NDec(Me(Me.tableT_Shz8perShinkokushoKani.KazeiHyojun3PKingakuColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.KazeiHyojun3PKingakuColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property NKazeiHyojun3PKingakuKbn() As Object
			Get
				Return Me(Me.tableT_Shz8perShinkokushoKani.KazeiHyojun3PKingakuKbnColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.KazeiHyojun3PKingakuKbnColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property KazeiHyojun3PKingakuKbn() As Boolean
			Get
				Try
					Return NBool(Me(Me.tableT_Shz8perShinkokushoKani.KazeiHyojun3PKingakuKbnColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.KazeiHyojun3PKingakuKbnColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property NKazeiHyojun4PKingaku() As Object
			Get
				Return Me(Me.tableT_Shz8perShinkokushoKani.KazeiHyojun4PKingakuColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.KazeiHyojun4PKingakuColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property KazeiHyojun4PKingaku() As Decimal
			Get
				Try
					Return NDec(Me(Me.tableT_Shz8perShinkokushoKani.KazeiHyojun4PKingakuColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.KazeiHyojun4PKingakuColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property NKazeiHyojun4PKingakuKbn() As Object
			Get
				Return Me(Me.tableT_Shz8perShinkokushoKani.KazeiHyojun4PKingakuKbnColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.KazeiHyojun4PKingakuKbnColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property KazeiHyojun4PKingakuKbn() As Boolean
			Get
				Try
					Return NBool(Me(Me.tableT_Shz8perShinkokushoKani.KazeiHyojun4PKingakuKbnColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.KazeiHyojun4PKingakuKbnColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property NKazeiHyojun6_3PKingaku() As Object
			Get
				Return Me(Me.tableT_Shz8perShinkokushoKani.KazeiHyojun6_3PKingakuColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.KazeiHyojun6_3PKingakuColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property KazeiHyojun6_3PKingaku() As Decimal
			Get
				Try
					Return NDec(Me(Me.tableT_Shz8perShinkokushoKani.KazeiHyojun6_3PKingakuColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.KazeiHyojun6_3PKingakuColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property NKazeiHyojun6_3PKingakuKbn() As Object
			Get
				Return Me(Me.tableT_Shz8perShinkokushoKani.KazeiHyojun6_3PKingakuKbnColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.KazeiHyojun6_3PKingakuKbnColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property KazeiHyojun6_3PKingakuKbn() As Boolean
			Get
				Try
					Return NBool(Me(Me.tableT_Shz8perShinkokushoKani.KazeiHyojun6_3PKingakuKbnColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.KazeiHyojun6_3PKingakuKbnColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property NShohizei3PKingaku() As Object
			Get
				Return Me(Me.tableT_Shz8perShinkokushoKani.Shohizei3PKingakuColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.Shohizei3PKingakuColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property Shohizei3PKingaku() As Decimal
			Get
				Try
					Return NDec(Me(Me.tableT_Shz8perShinkokushoKani.Shohizei3PKingakuColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.Shohizei3PKingakuColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property NShohizei3PKingakuKbn() As Object
			Get
				Return Me(Me.tableT_Shz8perShinkokushoKani.Shohizei3PKingakuKbnColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.Shohizei3PKingakuKbnColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property Shohizei3PKingakuKbn() As Boolean
			Get
				Try
					Return NBool(Me(Me.tableT_Shz8perShinkokushoKani.Shohizei3PKingakuKbnColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.Shohizei3PKingakuKbnColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property NShohizei4PKingaku() As Object
			Get
				Return Me(Me.tableT_Shz8perShinkokushoKani.Shohizei4PKingakuColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.Shohizei4PKingakuColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property Shohizei4PKingaku() As Decimal
			Get
				Try
					Return NDec(Me(Me.tableT_Shz8perShinkokushoKani.Shohizei4PKingakuColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.Shohizei4PKingakuColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property NShohizei4PKingakuKbn() As Object
			Get
				Return Me(Me.tableT_Shz8perShinkokushoKani.Shohizei4PKingakuKbnColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.Shohizei4PKingakuKbnColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property Shohizei4PKingakuKbn() As Boolean
			Get
				Try
					Return NBool(Me(Me.tableT_Shz8perShinkokushoKani.Shohizei4PKingakuKbnColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.Shohizei4PKingakuKbnColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property NShohizei6_3PKingaku() As Object
			Get
				Return Me(Me.tableT_Shz8perShinkokushoKani.Shohizei6_3PKingakuColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.Shohizei6_3PKingakuColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property Shohizei6_3PKingaku() As Decimal
			Get
				Try
					Return NDec(Me(Me.tableT_Shz8perShinkokushoKani.Shohizei6_3PKingakuColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.Shohizei6_3PKingakuColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property NShohizei6_3PKingakuKbn() As Object
			Get
				Return Me(Me.tableT_Shz8perShinkokushoKani.Shohizei6_3PKingakuKbnColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.Shohizei6_3PKingakuKbnColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property Shohizei6_3PKingakuKbn() As Boolean
			Get
				Try
					Return NBool(Me(Me.tableT_Shz8perShinkokushoKani.Shohizei6_3PKingakuKbnColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.Shohizei6_3PKingakuKbnColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property NChihoShohizei4PKingaku() As Object
			Get
				Return Me(Me.tableT_Shz8perShinkokushoKani.ChihoShohizei4PKingakuColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perShinkokushoKani.ChihoShohizei4PKingakuColumn.ColumnName) = value
			End Set
		End Property
		
	End Class
	
End Class
