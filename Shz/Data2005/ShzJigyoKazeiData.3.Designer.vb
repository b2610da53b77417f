Partial Public Class ShzJigyoKazeiData
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub T_ShzJigyoKazeiRowChangeEventHandler(ByVal sender As Object, ByVal e As T_ShzJigyoKazeiRowChangeEvent)
    
    Partial Public Class T_ShzJigyoKazeiRow
        Inherits Global.System.Data.DataRow
        
        Public Sub SetJigyoKazei30CNull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei30CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei31ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei31AColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei31ANull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei31AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei31BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei31BColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei31BNull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei31BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei31CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei31CColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei31CNull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei31CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei32ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei32AColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei32ANull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei32AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei32BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei32BColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei32BNull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei32BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei32CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei32CColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei32CNull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei32CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei33ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.JigyoKazei33AColumn.ColumnName)
        End Function
        
        Public Sub SetJigyoKazei33ANull()
            Me(Me.tableT_ShzJigyoKazei.JigyoKazei33AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.RowVersionColumn.ColumnName)
        End Function
        
        Public Sub SetRowVersionNull()
            Me(Me.tableT_ShzJigyoKazei.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableT_ShzJigyoKazei.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzJigyoKazei.LastUpdateTimeColumn.ColumnName)
        End Function
        
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableT_ShzJigyoKazei.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class T_ShzJigyoKazeiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As T_ShzJigyoKazeiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As T_ShzJigyoKazeiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As T_ShzJigyoKazeiRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
