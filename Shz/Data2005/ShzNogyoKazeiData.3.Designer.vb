Option Strict Off
Option Explicit On

Partial Public Class ShzNogyoKazeiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzNogyoKazeiRow
        Inherits Global.System.Data.DataRow
        
        Public Property NNogyoKazei2JigyoB() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei2JigyoBColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei2JigyoBColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei2JigyoB() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei2JigyoBColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei2JigyoBColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei2JigyoC() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei2JigyoCColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei2JigyoCColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei2JigyoC() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei2JigyoCColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei2JigyoCColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei3A() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei3AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei3AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei3A() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei3AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei3AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei3B() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei3BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei3BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei3B() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei3BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei3BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei3C() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei3CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei3CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei3C() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei3CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei3CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazeiMiseiC() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazeiMiseiCColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazeiMiseiCColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazeiMiseiC() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazeiMiseiCColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazeiMiseiCColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei4A() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei4AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei4AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei4A() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei4AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei4AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei4B() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei4BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei4BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei4B() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei4BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei4BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei4C() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei4CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei4CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei4C() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei4CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei4CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei5A() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei5AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei5AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei5A() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei5AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei5AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei6A() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei6AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei6AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei6A() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei6AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei6AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei7A() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei7AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei7AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei7A() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei7AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei7AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei8A() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei8AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei8AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei8A() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei8AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei8AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei8B() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei8BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei8BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei8B() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei8BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei8BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei8C() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei8CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei8CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei8C() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei8CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei8CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei9A() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei9AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei9AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei9A() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei9AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei9AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei9B() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei9BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei9BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei9B() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei9BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei9BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei9C() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei9CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei9CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei9C() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei9CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei9CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei10A() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei10AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei10AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei10A() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei10AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei10AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei10B() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei10BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei10BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei10B() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei10BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei10BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei10C() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei10CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei10CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei10C() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei10CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei10CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei11A() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei11AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei11AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei11A() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei11AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei11AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei11B() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei11BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei11BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei11B() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei11BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei11BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei11C() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei11CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei11CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei11C() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei11CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei11CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei12A() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei12AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei12AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei12A() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei12AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei12AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei12B() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei12BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei12BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei12B() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei12BColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei12BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei12C() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei12CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei12CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei12C() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei12CColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei12CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei13A() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei13AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei13AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei13A() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei13AColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei13AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei13C() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei13CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei13CColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
