Partial Public Class ShzShinkokushoKaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzShinkokushoKaniRow
        Inherits Global.System.Data.DataRow
        
        Public Sub SetKazeiUriage5RateNull()
            Me(Me.tableT_ShzShinkokushoKani.KazeiUriage5RateColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiUriage5RateKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KazeiUriage5RateKbnColumn.ColumnName)
        End Function
        
        Public Sub SetKazeiUriage5RateKbnNull()
            Me(Me.tableT_ShzShinkokushoKani.KazeiUriage5RateKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiUriagekeiNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KazeiUriagekeiColumn.ColumnName)
        End Function
        
        Public Sub SetKazeiUriagekeiNull()
            Me(Me.tableT_ShzShinkokushoKani.KazeiUriagekeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiUriagekeiKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KazeiUriagekeiKbnColumn.ColumnName)
        End Function
        
        Public Sub SetKazeiUriagekeiKbnNull()
            Me(Me.tableT_ShzShinkokushoKani.KazeiUriagekeiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsTokureitekiyoYukoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.TokureitekiyoYukoColumn.ColumnName)
        End Function
        
        Public Sub SetTokureitekiyoYukoNull()
            Me(Me.tableT_ShzShinkokushoKani.TokureitekiyoYukoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsTokureitekiyoMukoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.TokureitekiyoMukoColumn.ColumnName)
        End Function
        
        Public Sub SetTokureitekiyoMukoNull()
            Me(Me.tableT_ShzShinkokushoKani.TokureitekiyoMukoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiHyojun4PKingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KazeiHyojun4PKingakuColumn.ColumnName)
        End Function
        
        Public Sub SetKazeiHyojun4PKingakuNull()
            Me(Me.tableT_ShzShinkokushoKani.KazeiHyojun4PKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiHyojun3PKingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KazeiHyojun3PKingakuColumn.ColumnName)
        End Function
        
        Public Sub SetKazeiHyojun3PKingakuNull()
            Me(Me.tableT_ShzShinkokushoKani.KazeiHyojun3PKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiHyojunBlankNameNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KazeiHyojunBlankNameColumn.ColumnName)
        End Function
        
        Public Sub SetKazeiHyojunBlankNameNull()
            Me(Me.tableT_ShzShinkokushoKani.KazeiHyojunBlankNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiHyojunBlankKingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KazeiHyojunBlankKingakuColumn.ColumnName)
        End Function
        
        Public Sub SetKazeiHyojunBlankKingakuNull()
            Me(Me.tableT_ShzShinkokushoKani.KazeiHyojunBlankKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsShohizei4PKingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.Shohizei4PKingakuColumn.ColumnName)
        End Function
        
        Public Sub SetShohizei4PKingakuNull()
            Me(Me.tableT_ShzShinkokushoKani.Shohizei4PKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsShohizei3PKingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.Shohizei3PKingakuColumn.ColumnName)
        End Function
        
        Public Sub SetShohizei3PKingakuNull()
            Me(Me.tableT_ShzShinkokushoKani.Shohizei3PKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsShohizeiBlankNameNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.ShohizeiBlankNameColumn.ColumnName)
        End Function
        
        Public Sub SetShohizeiBlankNameNull()
            Me(Me.tableT_ShzShinkokushoKani.ShohizeiBlankNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsShohizeiBlankKingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.ShohizeiBlankKingakuColumn.ColumnName)
        End Function
        
        Public Sub SetShohizeiBlankKingakuNull()
            Me(Me.tableT_ShzShinkokushoKani.ShohizeiBlankKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsBankNameNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.BankNameColumn.ColumnName)
        End Function
        
        Public Sub SetBankNameNull()
            Me(Me.tableT_ShzShinkokushoKani.BankNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsBankKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.BankKbnColumn.ColumnName)
        End Function
        
        Public Sub SetBankKbnNull()
            Me(Me.tableT_ShzShinkokushoKani.BankKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsShitenNameNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.ShitenNameColumn.ColumnName)
        End Function
        
        Public Sub SetShitenNameNull()
            Me(Me.tableT_ShzShinkokushoKani.ShitenNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsShitenNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.ShitenNameKbnColumn.ColumnName)
        End Function
        
        Public Sub SetShitenNameKbnNull()
            Me(Me.tableT_ShzShinkokushoKani.ShitenNameKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsShitenKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.ShitenKbnColumn.ColumnName)
        End Function
        
        Public Sub SetShitenKbnNull()
            Me(Me.tableT_ShzShinkokushoKani.ShitenKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsYokinNameNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.YokinNameColumn.ColumnName)
        End Function
        
        Public Sub SetYokinNameNull()
            Me(Me.tableT_ShzShinkokushoKani.YokinNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKozaBangoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KozaBangoColumn.ColumnName)
        End Function
        
        Public Sub SetKozaBangoNull()
            Me(Me.tableT_ShzShinkokushoKani.KozaBangoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKozaBangoKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.KozaBangoKbnColumn.ColumnName)
        End Function
        
        Public Sub SetKozaBangoKbnNull()
            Me(Me.tableT_ShzShinkokushoKani.KozaBangoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsYubinkyokuNameNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.YubinkyokuNameColumn.ColumnName)
        End Function
        
        Public Sub SetYubinkyokuNameNull()
            Me(Me.tableT_ShzShinkokushoKani.YubinkyokuNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsYokinNo1Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.YokinNo1Column.ColumnName)
        End Function
        
        Public Sub SetYokinNo1Null()
            Me(Me.tableT_ShzShinkokushoKani.YokinNo1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsYokinNo2Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.YokinNo2Column.ColumnName)
        End Function
        
        Public Sub SetYokinNo2Null()
            Me(Me.tableT_ShzShinkokushoKani.YokinNo2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRangaiUpper1Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.RangaiUpper1Column.ColumnName)
        End Function
        
        Public Sub SetRangaiUpper1Null()
            Me(Me.tableT_ShzShinkokushoKani.RangaiUpper1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRangaiUpper2Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.RangaiUpper2Column.ColumnName)
        End Function
        
        Public Sub SetRangaiUpper2Null()
            Me(Me.tableT_ShzShinkokushoKani.RangaiUpper2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRangaiLower1Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.RangaiLower1Column.ColumnName)
        End Function
        
        Public Sub SetRangaiLower1Null()
            Me(Me.tableT_ShzShinkokushoKani.RangaiLower1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRangaiLower2Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.RangaiLower2Column.ColumnName)
        End Function
        
        Public Sub SetRangaiLower2Null()
            Me(Me.tableT_ShzShinkokushoKani.RangaiLower2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.RowVersionColumn.ColumnName)
        End Function
        
        Public Sub SetRowVersionNull()
            Me(Me.tableT_ShzShinkokushoKani.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableT_ShzShinkokushoKani.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.LastUpdateTimeColumn.ColumnName)
        End Function
        
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableT_ShzShinkokushoKani.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class T_ShzShinkokushoKaniRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As T_ShzShinkokushoKaniRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As T_ShzShinkokushoKaniRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As T_ShzShinkokushoKaniRow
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
    
    Public Delegate Sub T_ShzShinkokushoKaniRowChangeEventHandler(ByVal sender As Object, ByVal e As T_ShzShinkokushoKaniRowChangeEvent)
    
End Class
