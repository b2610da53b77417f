Option Strict Off
Option Explicit On

Partial Public Class ShzNogyoKazeiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzNogyoKazeiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNogyoKazei29CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei29CColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNogyoKazei29CNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei29CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNogyoKazei30ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei30AColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNogyoKazei30ANull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei30AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNogyoKazei30BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei30BColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNogyoKazei30BNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei30BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNogyoKazei30CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei30CColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNogyoKazei30CNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei30CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNogyoKazei31ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei31AColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNogyoKazei31ANull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei31AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNogyoKazei31BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei31BColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNogyoKazei31BNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei31BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNogyoKazei31CNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei31CColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNogyoKazei31CNull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei31CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNogyoKazei32ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei32AColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNogyoKazei32ANull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei32AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNogyoKazei33ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei33AColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNogyoKazei33ANull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei33AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNogyoKazei34ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei34AColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNogyoKazei34ANull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei34AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNogyoKazei35ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei35AColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNogyoKazei35ANull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei35AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNogyoKazei36ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.NogyoKazei36AColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNogyoKazei36ANull()
            Me(Me.tableT_ShzNogyoKazei.NogyoKazei36AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.RowVersionColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRowVersionNull()
            Me(Me.tableT_ShzNogyoKazei.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableT_ShzNogyoKazei.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzNogyoKazei.LastUpdateTimeColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableT_ShzNogyoKazei.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class T_ShzNogyoKazeiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As T_ShzNogyoKazeiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As T_ShzNogyoKazeiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As T_ShzNogyoKazeiRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T_ShzNogyoKazeiRowChangeEventHandler(ByVal sender As Object, ByVal e As T_ShzNogyoKazeiRowChangeEvent)
    
End Class
