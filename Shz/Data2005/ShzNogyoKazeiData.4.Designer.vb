Option Strict Off
Option Explicit On

Partial Public Class ShzNogyoKazeiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzNogyoKazeiRow
        Inherits Global.System.Data.DataRow
        
        Public Property NNogyoKazei25C() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei25CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei25CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei25C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei25CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei25CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei26A() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei26AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei26AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei26A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei26AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei26AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei26B() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei26BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei26BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei26B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei26BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei26BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazeiName27() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazeiName27Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazeiName27Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazeiName27() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzNogyoKazei.NogyoKazeiName27Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazeiName27Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei27A() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei27AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei27AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei27A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei27AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei27AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei27B() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei27BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei27BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei27B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei27BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei27BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei27C() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei27CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei27CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei27C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei27CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei27CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazeiName28() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazeiName28Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazeiName28Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazeiName28() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzNogyoKazei.NogyoKazeiName28Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazeiName28Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei28A() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei28AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei28AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei28A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei28AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei28AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei28B() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei28BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei28BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei28B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei28BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei28BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei28C() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei28CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei28CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei28C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei28CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei28CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazeiName29() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazeiName29Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazeiName29Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazeiName29() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzNogyoKazei.NogyoKazeiName29Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazeiName29Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei29A() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei29AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei29AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei29A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei29AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei29AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei29B() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei29BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei29BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei29B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei29BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei29BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei29C() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei29CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei29CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei29C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei29CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei29CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei30A() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei30AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei30AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei30A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei30AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei30AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei30B() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei30BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei30BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei30B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei30BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei30BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei30C() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei30CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei30CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei30C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei30CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei30CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei31A() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei31AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei31AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei31A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei31AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei31AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei31B() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei31BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei31BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei31B() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei31BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei31BColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei31C() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei31CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei31CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei31C() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei31CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei31CColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei32A() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei32AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei32AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei32A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei32AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei32AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei33A() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei33AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei33AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei33A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei33AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei33AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei34A() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei34AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei34AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei34A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei34AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei34AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei35A() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei35AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei35AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei35A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei35AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei35AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNogyoKazei36A() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.NogyoKazei36AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei36AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NogyoKazei36A() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzNogyoKazei.NogyoKazei36AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.NogyoKazei36AColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableT_ShzNogyoKazei.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzNogyoKazei.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_ShzNogyoKazei.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_ShzNogyoKazei.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzNogyoKazei.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
