Option Strict Off
Option Explicit On

Partial Public Class ShzNogyoKazeiData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_ShzNogyoKazeiRow
        Inherits Global.System.Data.DataRow
        
        Public Function IsNogyoKazei1ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei1AColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei1ANull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei1AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei1BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei1BColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei1BNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei1BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei1CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei1CColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei1CNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei1CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei2KajiANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei2KajiAColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei2KajiANull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei2KajiAColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei2KajiCNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei2KajiCColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei2KajiCNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei2KajiCColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei2JigyoANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei2JigyoAColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei2JigyoANull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei2JigyoAColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei2JigyoBNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei2JigyoBColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei2JigyoBNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei2JigyoBColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei2JigyoCNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei2JigyoCColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei2JigyoCNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei2JigyoCColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei3ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei3AColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei3ANull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei3AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei3BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei3BColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei3BNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei3BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei3CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei3CColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei3CNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei3CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazeiMiseiCNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazeiMiseiCColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazeiMiseiCNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazeiMiseiCColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei4ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei4AColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei4ANull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei4AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei4BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei4BColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei4BNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei4BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei4CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei4CColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei4CNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei4CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei5ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei5AColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei5ANull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei5AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei6ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei6AColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei6ANull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei6AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei7ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei7AColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei7ANull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei7AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei8ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei8AColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei8ANull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei8AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei8BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei8BColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei8BNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei8BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei8CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei8CColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei8CNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei8CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei9ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei9AColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei9ANull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei9AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei9BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei9BColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei9BNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei9BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei9CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei9CColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei9CNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei9CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei10ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei10AColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei10ANull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei10AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei10BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei10BColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei10BNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei10BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei10CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei10CColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei10CNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei10CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei11ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei11AColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei11ANull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei11AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei11BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei11BColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei11BNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei11BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei11CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei11CColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei11CNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei11CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei12ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei12AColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei12ANull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei12AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei12BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei12BColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei12BNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei12BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei12CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei12CColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei12CNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei12CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei13ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei13AColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei13ANull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei13AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei13CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei13CColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei13CNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei13CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei14ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei14AColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei14ANull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei14AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei14CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei14CColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei14CNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei14CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei15ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei15AColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei15ANull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei15AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei15CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei15CColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei15CNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei15CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei16ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei16AColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei16ANull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei16AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei16CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei16CColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei16CNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei16CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei17ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei17AColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei17ANull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei17AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei17BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei17BColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei17BNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei17BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei17CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei17CColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei17CNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei17CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei18ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei18AColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei18ANull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei18AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei18CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei18CColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei18CNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei18CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei19ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei19AColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei19ANull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei19AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei19BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei19BColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei19BNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei19BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei20ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei20AColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei20ANull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei20AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei20BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei20BColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei20BNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei20BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei21ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei21AColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei21ANull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei21AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei21BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei21BColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei21BNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei21BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei21CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei21CColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei21CNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei21CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei22ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei22AColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei22ANull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei22AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei22BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei22BColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei22BNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei22BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei22CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei22CColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei22CNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei22CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei23ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei23AColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei23ANull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei23AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei23BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei23BColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei23BNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei23BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei24ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei24AColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei24ANull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei24AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei24BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei24BColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei24BNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei24BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei24CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei24CColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei24CNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei24CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei25ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei25AColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei25ANull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei25AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei25BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei25BColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei25BNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei25BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei25CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei25CColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei25CNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei25CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei26ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei26AColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei26ANull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei26AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei26BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei26BColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei26BNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei26BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazeiName27Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazeiName27Column.ColumnName)
        End Function
        
        Public Sub SetNogyoKazeiName27Null()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazeiName27Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei27ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei27AColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei27ANull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei27AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei27BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei27BColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei27BNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei27BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei27CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei27CColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei27CNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei27CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazeiName28Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazeiName28Column.ColumnName)
        End Function
        
        Public Sub SetNogyoKazeiName28Null()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazeiName28Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei28ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei28AColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei28ANull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei28AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei28BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei28BColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei28BNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei28BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei28CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei28CColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei28CNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei28CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazeiName29Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazeiName29Column.ColumnName)
        End Function
        
        Public Sub SetNogyoKazeiName29Null()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazeiName29Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei29ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei29AColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei29ANull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei29AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNogyoKazei29BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei29BColumn.ColumnName)
        End Function
        
        Public Sub SetNogyoKazei29BNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei29BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
