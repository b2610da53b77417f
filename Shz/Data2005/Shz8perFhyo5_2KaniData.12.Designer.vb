Option Strict Off
Option Explicit On

Partial Public Class Shz8perFhyo5_2KaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz8perFhyo5_2KaniRow
        Inherits Global.System.Data.DataRow
        
        Public Function IsFhyo5_2Kingaku26CKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku26CKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku26CKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku26CKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku26DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku26DColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku26DNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku26DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku27ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku27AColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku27ANull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku27AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku27AKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku27AKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku27AKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku27AKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku27BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku27BColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku27BNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku27BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku27BKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku27BKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku27BKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku27BKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku27CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku27CColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku27CNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku27CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku27CKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku27CKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku27CKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku27CKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku27DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku27DColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku27DNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku27DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku28ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku28AColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku28ANull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku28AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku28AKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku28AKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku28AKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku28AKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku28BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku28BColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku28BNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku28BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku28BKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku28BKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku28BKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku28BKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku28CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku28CColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku28CNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku28CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku28CKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku28CKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku28CKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku28CKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku28DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku28DColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku28DNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku28DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku29ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku29AColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku29ANull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku29AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku29AKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku29AKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku29AKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku29AKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku29BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku29BColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku29BNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku29BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku29BKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku29BKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku29BKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku29BKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku29CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku29CColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku29CNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku29CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku29CKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku29CKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku29CKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku29CKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku29DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku29DColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku29DNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku29DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Keisanshiki30ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Keisanshiki30AColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Keisanshiki30ANull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Keisanshiki30AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Keisanshiki30AKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Keisanshiki30AKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Keisanshiki30AKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Keisanshiki30AKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku30ANull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku30AColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku30ANull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku30AColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku30AKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku30AKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku30AKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku30AKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Keisanshiki30BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Keisanshiki30BColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Keisanshiki30BNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Keisanshiki30BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Keisanshiki30BKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Keisanshiki30BKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Keisanshiki30BKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Keisanshiki30BKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku30BNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku30BColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku30BNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku30BColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku30BKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku30BKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku30BKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku30BKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Keisanshiki30CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Keisanshiki30CColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Keisanshiki30CNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Keisanshiki30CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Keisanshiki30CKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Keisanshiki30CKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Keisanshiki30CKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Keisanshiki30CKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku30CNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku30CColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku30CNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku30CColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku30CKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku30CKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku30CKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku30CKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Keisanshiki30DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Keisanshiki30DColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Keisanshiki30DNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Keisanshiki30DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Keisanshiki30DKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Keisanshiki30DKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Keisanshiki30DKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Keisanshiki30DKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku30DNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku30DColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku30DNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku30DColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5_2Kingaku30DKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku30DKbnColumn.ColumnName)
        End Function
        
        Public Sub SetFhyo5_2Kingaku30DKbnNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.Fhyo5_2Kingaku30DKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.RowVersionColumn.ColumnName)
        End Function
        
        Public Sub SetRowVersionNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perFhyo5_2Kani.LastUpdateTimeColumn.ColumnName)
        End Function
        
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableT_Shz8perFhyo5_2Kani.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class T_Shz8perFhyo5_2KaniRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As T_Shz8perFhyo5_2KaniRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As T_Shz8perFhyo5_2KaniRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As T_Shz8perFhyo5_2KaniRow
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
    
    Public Delegate Sub T_Shz8perFhyo5_2KaniRowChangeEventHandler(ByVal sender As Object, ByVal e As T_Shz8perFhyo5_2KaniRowChangeEvent)
End Class
