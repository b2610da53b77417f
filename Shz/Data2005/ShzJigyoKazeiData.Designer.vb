Partial Public Class ShzJigyoKazeiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzJigyoKazeiRow
        Inherits Global.System.Data.DataRow
        
        Private tableT_ShzJigyoKazei As T_ShzJigyoKazeiDataTable
        
        Public Property JigyoKazei3C() As Decimal
			Get
				Try 
					Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei3CColumn.ColumnName)),Decimal)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei3CColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property NJigyoKazei4A() As Object
			Get
				Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei4AColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei4AColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property JigyoKazei4A() As Decimal
			Get
				Try 
					Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei4AColumn.ColumnName)),Decimal)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei4AColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property NJigyoKazei5A() As Object
			Get
				Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei5AColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei5AColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property JigyoKazei5A() As Decimal
			Get
				Try 
					Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei5AColumn.ColumnName)),Decimal)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei5AColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property NJigyoKazei6A() As Object
			Get
				Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei6AColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei6AColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property JigyoKazei6A() As Decimal
			Get
				Try 
					Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei6AColumn.ColumnName)),Decimal)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei6AColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property NJigyoKazei7A() As Object
			Get
				Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei7AColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei7AColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property JigyoKazei7A() As Decimal
			Get
				Try 
					Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei7AColumn.ColumnName)),Decimal)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei7AColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property NJigyoKazei8A() As Object
			Get
				Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei8AColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei8AColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property JigyoKazei8A() As Decimal
			Get
				Try 
					Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei8AColumn.ColumnName)),Decimal)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei8AColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property NJigyoKazei8B() As Object
			Get
				Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei8BColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei8BColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property JigyoKazei8B() As Decimal
			Get
				Try 
					Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei8BColumn.ColumnName)),Decimal)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei8BColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property NJigyoKazei8C() As Object
			Get
				Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei8CColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei8CColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property JigyoKazei8C() As Decimal
			Get
				Try 
					Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei8CColumn.ColumnName)),Decimal)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei8CColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property NJigyoKazei9A() As Object
			Get
				Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei9AColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei9AColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property JigyoKazei9A() As Decimal
			Get
				Try 
					Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei9AColumn.ColumnName)),Decimal)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei9AColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property NJigyoKazei9B() As Object
			Get
				Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei9BColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei9BColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property JigyoKazei9B() As Decimal
			Get
				Try 
					Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei9BColumn.ColumnName)),Decimal)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei9BColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property NJigyoKazei9C() As Object
			Get
				Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei9CColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei9CColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property JigyoKazei9C() As Decimal
			Get
				Try 
					Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei9CColumn.ColumnName)),Decimal)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei9CColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property NJigyoKazei10A() As Object
			Get
				Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei10AColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei10AColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property JigyoKazei10A() As Decimal
			Get
				Try 
					Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei10AColumn.ColumnName)),Decimal)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei10AColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property NJigyoKazei10C() As Object
			Get
				Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei10CColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei10CColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property JigyoKazei10C() As Decimal
			Get
				Try 
					Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei10CColumn.ColumnName)),Decimal)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei10CColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property NJigyoKazei11A() As Object
			Get
				Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei11AColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei11AColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property JigyoKazei11A() As Decimal
			Get
				Try 
					Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei11AColumn.ColumnName)),Decimal)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei11AColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property NJigyoKazei11B() As Object
			Get
				Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei11BColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei11BColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property JigyoKazei11B() As Decimal
			Get
				Try 
					Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei11BColumn.ColumnName)),Decimal)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei11BColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property NJigyoKazei11C() As Object
			Get
				Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei11CColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei11CColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property JigyoKazei11C() As Decimal
			Get
				Try 
					Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei11CColumn.ColumnName)),Decimal)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei11CColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property NJigyoKazei12A() As Object
			Get
				Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei12AColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei12AColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property JigyoKazei12A() As Decimal
			Get
				Try 
					Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei12AColumn.ColumnName)),Decimal)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei12AColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property NJigyoKazei12B() As Object
			Get
				Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei12BColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei12BColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property JigyoKazei12B() As Decimal
			Get
				Try 
					Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei12BColumn.ColumnName)),Decimal)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei12BColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property NJigyoKazei12C() As Object
			Get
				Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei12CColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei12CColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property JigyoKazei12C() As Decimal
			Get
				Try 
					Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei12CColumn.ColumnName)),Decimal)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei12CColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property NJigyoKazei13A() As Object
			Get
				Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei13AColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei13AColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property JigyoKazei13A() As Decimal
			Get
				Try 
					Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei13AColumn.ColumnName)),Decimal)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei13AColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property NJigyoKazei13B() As Object
			Get
				Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei13BColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei13BColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property JigyoKazei13B() As Decimal
			Get
				Try 
					Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei13BColumn.ColumnName)),Decimal)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei13BColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property NJigyoKazei13C() As Object
			Get
				Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei13CColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei13CColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property JigyoKazei13C() As Decimal
			Get
				Try 
					Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei13CColumn.ColumnName)),Decimal)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei13CColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property NJigyoKazei14A() As Object
			Get
				Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei14AColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei14AColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property JigyoKazei14A() As Decimal
			Get
				Try 
					Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei14AColumn.ColumnName)),Decimal)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei14AColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property NJigyoKazei14B() As Object
			Get
				Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei14BColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei14BColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property JigyoKazei14B() As Decimal
			Get
				Try 
					Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei14BColumn.ColumnName)),Decimal)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei14BColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property NJigyoKazei14C() As Object
			Get
				Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei14CColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei14CColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property JigyoKazei14C() As Decimal
			Get
				Try 
					Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei14CColumn.ColumnName)),Decimal)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei14CColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property NJigyoKazei15A() As Object
			Get
				Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei15AColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei15AColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property JigyoKazei15A() As Decimal
			Get
				Try 
					Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei15AColumn.ColumnName)),Decimal)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei15AColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property NJigyoKazei15B() As Object
			Get
				Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei15BColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei15BColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property JigyoKazei15B() As Decimal
			Get
				Try 
					Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei15BColumn.ColumnName)),Decimal)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei15BColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property NJigyoKazei16A() As Object
			Get
				Return Me(Me.tableT_ShzJigyoKazei.JigyoKazei16AColumn.ColumnName)
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei16AColumn.ColumnName) = value
			End Set
		End Property
		
        Public Property JigyoKazei16A() As Decimal
			Get
				Try 
					Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzJigyoKazei.JigyoKazei16AColumn.ColumnName)),Decimal)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set
				Me(Me.tableT_ShzJigyoKazei.JigyoKazei16AColumn.ColumnName) = value
			End Set
		End Property
		
	End Class
    
End Class
