Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class Shz10PerShinkokushoIppanData
	Inherits Global.System.Data.DataSet
	
	Partial Public Class T_Shz10PerShinkokushoIppanRow
		Inherits Global.System.Data.DataRow
		
		Public Property ToKazeiKikan() As Date
			Get
				Try 
					Return CDate(Me(Me.tableT_Shz10PerShinkokushoIppan.ToKazeiKikanColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'ToKazeiKikan' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz10PerShinkokushoIppan.ToKazeiKikanColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NShinkokushoKbn() As Object
			Get
				Return Me(Me.tableT_Shz10PerShinkokushoIppan.ShinkokushoKbnColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz10PerShinkokushoIppan.ShinkokushoKbnColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property ShinkokushoKbn() As String
			Get
				Try 
					Return NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoIppan.ShinkokushoKbnColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'ShinkokushoKbn' の値は DBNu"& _ 
							"ll です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz10PerShinkokushoIppan.ShinkokushoKbnColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NFromChukanShinkokuKikan() As Object
			Get
				Return Me(Me.tableT_Shz10PerShinkokushoIppan.FromChukanShinkokuKikanColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz10PerShinkokushoIppan.FromChukanShinkokuKikanColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property FromChukanShinkokuKikan() As Date
			Get
				Try 
					Return CDate(Me(Me.tableT_Shz10PerShinkokushoIppan.FromChukanShinkokuKikanColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'FromChukanShinkokuKikan' の値"& _ 
							"は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz10PerShinkokushoIppan.FromChukanShinkokuKikanColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NToChukanShinkokuKikan() As Object
			Get
				Return Me(Me.tableT_Shz10PerShinkokushoIppan.ToChukanShinkokuKikanColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz10PerShinkokushoIppan.ToChukanShinkokuKikanColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property ToChukanShinkokuKikan() As Date
			Get
				Try 
					Return CDate(Me(Me.tableT_Shz10PerShinkokushoIppan.ToChukanShinkokuKikanColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'ToChukanShinkokuKikan' の値は"& _ 
							" DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz10PerShinkokushoIppan.ToChukanShinkokuKikanColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NIppanKingaku1() As Object
			Get
				Return Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku1Column.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku1Column.ColumnName) = value
			End Set
		End Property
		
		Public Property IppanKingaku1() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku1Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'IppanKingaku1' の値は DBNul"& _ 
							"l です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku1Column.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NIppanKingaku1Kbn() As Object
			Get
				Return Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku1KbnColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku1KbnColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property IppanKingaku1Kbn() As Boolean
			Get
				Try 
					Return NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku1KbnColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'IppanKingaku1Kbn' の値は DB"& _ 
							"Null です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku1KbnColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NIppanKingaku2() As Object
			Get
				Return Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku2Column.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku2Column.ColumnName) = value
			End Set
		End Property
		
		Public Property IppanKingaku2() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku2Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'IppanKingaku2' の値は DBNul"& _ 
							"l です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku2Column.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NIppanKingaku2Kbn() As Object
			Get
				Return Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku2KbnColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku2KbnColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property IppanKingaku2Kbn() As Boolean
			Get
				Try 
					Return NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku2KbnColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'IppanKingaku2Kbn' の値は DB"& _ 
							"Null です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku2KbnColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NIppanKingaku3() As Object
			Get
				Return Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku3Column.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku3Column.ColumnName) = value
			End Set
		End Property
		
		Public Property IppanKingaku3() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku3Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'IppanKingaku3' の値は DBNul"& _ 
							"l です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku3Column.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NIppanKingaku3Kbn() As Object
			Get
				Return Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku3KbnColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku3KbnColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property IppanKingaku3Kbn() As Boolean
			Get
				Try 
					Return NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku3KbnColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'IppanKingaku3Kbn' の値は DB"& _ 
							"Null です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku3KbnColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NIppanKingaku4() As Object
			Get
				Return Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku4Column.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku4Column.ColumnName) = value
			End Set
		End Property
		
		Public Property IppanKingaku4() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku4Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'IppanKingaku4' の値は DBNul"& _ 
							"l です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku4Column.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NIppanKingaku4Kbn() As Object
			Get
				Return Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku4KbnColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku4KbnColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property IppanKingaku4Kbn() As Boolean
			Get
				Try 
					Return NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku4KbnColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'IppanKingaku4Kbn' の値は DB"& _ 
							"Null です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku4KbnColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NIppanKingaku5() As Object
			Get
				Return Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku5Column.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku5Column.ColumnName) = value
			End Set
		End Property
		
		Public Property IppanKingaku5() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku5Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'IppanKingaku5' の値は DBNul"& _ 
							"l です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku5Column.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NIppanKingaku5Kbn() As Object
			Get
				Return Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku5KbnColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku5KbnColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property IppanKingaku5Kbn() As Boolean
			Get
				Try 
					Return NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku5KbnColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'IppanKingaku5Kbn' の値は DB"& _ 
							"Null です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku5KbnColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NIppanKingaku6() As Object
			Get
				Return Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku6Column.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku6Column.ColumnName) = value
			End Set
		End Property
		
		Public Property IppanKingaku6() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku6Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'IppanKingaku6' の値は DBNul"& _ 
							"l です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku6Column.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NIppanKingaku6Kbn() As Object
			Get
				Return Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku6KbnColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku6KbnColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property IppanKingaku6Kbn() As Boolean
			Get
				Try 
					Return NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku6KbnColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'IppanKingaku6Kbn' の値は DB"& _ 
							"Null です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku6KbnColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NIppanKingaku7() As Object
			Get
				Return Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku7Column.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku7Column.ColumnName) = value
			End Set
		End Property
		
		Public Property IppanKingaku7() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku7Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'IppanKingaku7' の値は DBNul"& _ 
							"l です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku7Column.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NIppanKingaku8() As Object
			Get
				Return Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku8Column.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku8Column.ColumnName) = value
			End Set
		End Property
		
		Public Property IppanKingaku8() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku8Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'IppanKingaku8' の値は DBNul"& _ 
							"l です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku8Column.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NIppanKingaku9() As Object
			Get
				Return Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku9Column.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku9Column.ColumnName) = value
			End Set
		End Property
		
		Public Property IppanKingaku9() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku9Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'IppanKingaku9' の値は DBNul"& _ 
							"l です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku9Column.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NIppanKingaku10() As Object
			Get
				Return Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku10Column.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku10Column.ColumnName) = value
			End Set
		End Property
		
		Public Property IppanKingaku10() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku10Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'IppanKingaku10' の値は DBNu"& _ 
							"ll です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku10Column.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NIppanKingaku11() As Object
			Get
				Return Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku11Column.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku11Column.ColumnName) = value
			End Set
		End Property
		
		Public Property IppanKingaku11() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku11Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'IppanKingaku11' の値は DBNu"& _ 
							"ll です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku11Column.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NIppanKingaku12() As Object
			Get
				Return Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku12Column.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku12Column.ColumnName) = value
			End Set
		End Property
		
		Public Property IppanKingaku12() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku12Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoIppan' にある列 'IppanKingaku12' の値は DBNu"& _ 
							"ll です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku12Column.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NIppanKingaku13() As Object
			Get
				Return Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku13Column.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz10PerShinkokushoIppan.IppanKingaku13Column.ColumnName) = value
			End Set
		End Property
		
	End Class
	
End Class
