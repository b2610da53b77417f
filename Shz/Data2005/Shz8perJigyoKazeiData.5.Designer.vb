Option Strict Off
Option Explicit On

Partial Public Class Shz8perJigyoKazeiData
	Inherits Global.System.Data.DataSet
	
	Partial Public Class T_Shz8perJigyoKazeiRow
		Inherits Global.System.Data.DataRow
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NJigyoKazei12D() As Object
			Get
				Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei12DColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei12DColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property JigyoKazei12D() As Decimal
			Get
				Try 
					Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei12DColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei12D' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei12DColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NJigyoKazei12E() As Object
			Get
				Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei12EColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei12EColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property JigyoKazei12E() As Decimal
			Get
				Try 
					Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei12EColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei12E' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei12EColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NJigyoKazei13A() As Object
			Get
				Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei13AColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei13AColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property JigyoKazei13A() As Decimal
			Get
				Try 
					Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei13AColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei13A' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei13AColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NJigyoKazei13B() As Object
			Get
				Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei13BColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei13BColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property JigyoKazei13B() As Decimal
			Get
				Try 
					Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei13BColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei13B' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei13BColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NJigyoKazei13C() As Object
			Get
				Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei13CColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei13CColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property JigyoKazei13C() As Decimal
			Get
				Try 
					Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei13CColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei13C' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei13CColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NJigyoKazei13D() As Object
			Get
				Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei13DColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei13DColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property JigyoKazei13D() As Decimal
			Get
				Try 
					Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei13DColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei13D' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei13DColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NJigyoKazei13E() As Object
			Get
				Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei13EColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei13EColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property JigyoKazei13E() As Decimal
			Get
				Try 
					Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei13EColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei13E' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei13EColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NJigyoKazei14A() As Object
			Get
				Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei14AColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei14AColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property JigyoKazei14A() As Decimal
			Get
				Try 
					Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei14AColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei14A' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei14AColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NJigyoKazei14B() As Object
			Get
				Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei14BColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei14BColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property JigyoKazei14B() As Decimal
			Get
				Try 
					Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei14BColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei14B' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei14BColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NJigyoKazei14C() As Object
			Get
				Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei14CColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei14CColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property JigyoKazei14C() As Decimal
			Get
				Try 
					Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei14CColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei14C' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei14CColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NJigyoKazei14D() As Object
			Get
				Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei14DColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei14DColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property JigyoKazei14D() As Decimal
			Get
				Try 
					Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei14DColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei14D' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei14DColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NJigyoKazei14E() As Object
			Get
				Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei14EColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei14EColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property JigyoKazei14E() As Decimal
			Get
				Try 
					Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei14EColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei14E' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei14EColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NJigyoKazei15A() As Object
			Get
				Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei15AColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei15AColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property JigyoKazei15A() As Decimal
			Get
				Try 
					Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei15AColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei15A' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei15AColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NJigyoKazei15B() As Object
			Get
				Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei15BColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei15BColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property JigyoKazei15B() As Decimal
			Get
				Try 
					Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei15BColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei15B' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei15BColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NJigyoKazei16A() As Object
			Get
				Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei16AColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei16AColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property JigyoKazei16A() As Decimal
			Get
				Try 
					Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei16AColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei16A' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei16AColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NJigyoKazei16C() As Object
			Get
				Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei16CColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei16CColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property JigyoKazei16C() As Decimal
			Get
				Try 
					Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei16CColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei16C' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei16CColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NJigyoKazei16D() As Object
			Get
				Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei16DColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei16DColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property JigyoKazei16D() As Decimal
			Get
				Try 
					Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei16DColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei16D' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei16DColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NJigyoKazei16E() As Object
			Get
				Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei16EColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei16EColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property JigyoKazei16E() As Decimal
			Get
				Try 
					Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei16EColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei16E' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei16EColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NJigyoKazei17A() As Object
			Get
				Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei17AColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei17AColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property JigyoKazei17A() As Decimal
			Get
				Try 
					Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei17AColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei17A' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei17AColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NJigyoKazei17C() As Object
			Get
				Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei17CColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei17CColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property JigyoKazei17C() As Decimal
			Get
				Try 
					Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei17CColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei17C' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei17CColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NJigyoKazei17D() As Object
			Get
				Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei17DColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei17DColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property JigyoKazei17D() As Decimal
			Get
				Try 
					Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei17DColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei17D' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei17DColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NJigyoKazei17E() As Object
			Get
				Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei17EColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei17EColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property JigyoKazei17E() As Decimal
			Get
				Try 
					Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei17EColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz8perJigyoKazei' にある列 'JigyoKazei17E' の値は DBNull です。", e)
				End Try
			End Get
			Set
				Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei17EColumn.ColumnName) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
		Public Property NJigyoKazei18A() As Object
			Get
				Return Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei18AColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_Shz8perJigyoKazei.JigyoKazei18AColumn.ColumnName) = value
			End Set
		End Property
		
	End Class
	
End Class
