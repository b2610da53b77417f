' Adds null handling and row-change notification types to the partial typed DataSet. For each
' column of the T_Shz8perShinkokushoKani row there is one pair of members: one tests whether the
' field holds DBNull, the other writes DBNull into it. Both members reach the column through the
' row's table field and pass its ColumnName to the standard DataRow by-name accessors. Callers
' would typically test a field before reading it and clear it with the setter. The event-argument
' class and delegate carry a changed row together with its DataRowAction to any handler subscribed
' to row events.
Imports Framework.Data

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class Shz8perShinkokushoKaniData
    Inherits Global.System.Data.DataSet

    Partial Public Class T_Shz8perShinkokushoKaniRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Returns True only while the field holds DBNull. DataRow.IsNull looks the column up by
        ''' name on each call, reading ColumnName from the column object at call time. On a row in
        ''' the Deleted state this read throws DeletedRowInaccessibleException, because the current
        ''' version no longer exists.
        ''' </summary>
        Public Function IsKazeiUriagekeiNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KazeiUriagekeiColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clears the field by storing Convert.DBNull, which is DBNull.Value. After this call
        ''' IsKazeiUriagekeiNull returns True, and assigning any non-null value makes it False
        ''' again. The assignment raises the table's column-changing events. If the column has
        ''' AllowDBNull set to False, it throws NoNullAllowedException. Inside BeginEdit the change
        ''' stays in the proposed version until EndEdit.
        ''' </summary>
        Public Sub SetKazeiUriagekeiNull()
            Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriagekeiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Each amount column has a separate Kbn column with its own pair of null members. Clearing
        ''' one column of a pair never touches the other, so callers that treat them together must
        ''' clear both.
        ''' </summary>
        Public Function IsKazeiUriagekeiKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KazeiUriagekeiKbnColumn.ColumnName)
        End Function

        Public Sub SetKazeiUriagekeiKbnNull()
            Me(Me.tableT_Shz8perShinkokushoKani.KazeiUriagekeiKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTokureitekiyoYukoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.TokureitekiyoYukoColumn.ColumnName)
        End Function

        Public Sub SetTokureitekiyoYukoNull()
            Me(Me.tableT_Shz8perShinkokushoKani.TokureitekiyoYukoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTokureitekiyoMukoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.TokureitekiyoMukoColumn.ColumnName)
        End Function

        Public Sub SetTokureitekiyoMukoNull()
            Me(Me.tableT_Shz8perShinkokushoKani.TokureitekiyoMukoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The 3P, 4P and 6_3P groups of KazeiHyojun, Shohizei and ChihoShohizei columns follow the
        ''' same pattern. Each has an amount column and a Kbn column, with independent null state.
        ''' </summary>
        Public Function IsKazeiHyojun3PKingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KazeiHyojun3PKingakuColumn.ColumnName)
        End Function

        Public Sub SetKazeiHyojun3PKingakuNull()
            Me(Me.tableT_Shz8perShinkokushoKani.KazeiHyojun3PKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Reports DBNull only for the Kbn column. The matching KazeiHyojun3PKingaku column is
        ''' checked separately by IsKazeiHyojun3PKingakuNull.
        ''' </summary>
        Public Function IsKazeiHyojun3PKingakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KazeiHyojun3PKingakuKbnColumn.ColumnName)
        End Function

        Public Sub SetKazeiHyojun3PKingakuKbnNull()
            Me(Me.tableT_Shz8perShinkokushoKani.KazeiHyojun3PKingakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKazeiHyojun4PKingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KazeiHyojun4PKingakuColumn.ColumnName)
        End Function

        Public Sub SetKazeiHyojun4PKingakuNull()
            Me(Me.tableT_Shz8perShinkokushoKani.KazeiHyojun4PKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKazeiHyojun4PKingakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KazeiHyojun4PKingakuKbnColumn.ColumnName)
        End Function

        Public Sub SetKazeiHyojun4PKingakuKbnNull()
            Me(Me.tableT_Shz8perShinkokushoKani.KazeiHyojun4PKingakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKazeiHyojun6_3PKingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KazeiHyojun6_3PKingakuColumn.ColumnName)
        End Function

        Public Sub SetKazeiHyojun6_3PKingakuNull()
            Me(Me.tableT_Shz8perShinkokushoKani.KazeiHyojun6_3PKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKazeiHyojun6_3PKingakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KazeiHyojun6_3PKingakuKbnColumn.ColumnName)
        End Function

        Public Sub SetKazeiHyojun6_3PKingakuKbnNull()
            Me(Me.tableT_Shz8perShinkokushoKani.KazeiHyojun6_3PKingakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The Shohizei group begins here, with the same amount-and-Kbn pairing as the KazeiHyojun
        ''' group above.
        ''' </summary>
        Public Function IsShohizei3PKingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.Shohizei3PKingakuColumn.ColumnName)
        End Function

        Public Sub SetShohizei3PKingakuNull()
            Me(Me.tableT_Shz8perShinkokushoKani.Shohizei3PKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShohizei3PKingakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.Shohizei3PKingakuKbnColumn.ColumnName)
        End Function

        Public Sub SetShohizei3PKingakuKbnNull()
            Me(Me.tableT_Shz8perShinkokushoKani.Shohizei3PKingakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShohizei4PKingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.Shohizei4PKingakuColumn.ColumnName)
        End Function

        Public Sub SetShohizei4PKingakuNull()
            Me(Me.tableT_Shz8perShinkokushoKani.Shohizei4PKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShohizei4PKingakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.Shohizei4PKingakuKbnColumn.ColumnName)
        End Function

        Public Sub SetShohizei4PKingakuKbnNull()
            Me(Me.tableT_Shz8perShinkokushoKani.Shohizei4PKingakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShohizei6_3PKingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.Shohizei6_3PKingakuColumn.ColumnName)
        End Function

        Public Sub SetShohizei6_3PKingakuNull()
            Me(Me.tableT_Shz8perShinkokushoKani.Shohizei6_3PKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShohizei6_3PKingakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.Shohizei6_3PKingakuKbnColumn.ColumnName)
        End Function

        Public Sub SetShohizei6_3PKingakuKbnNull()
            Me(Me.tableT_Shz8perShinkokushoKani.Shohizei6_3PKingakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The ChihoShohizei group has only 4P and 6_3P columns, with no 3P pair. Code that loops
        ''' over all three rates must handle that case.
        ''' </summary>
        Public Function IsChihoShohizei4PKingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.ChihoShohizei4PKingakuColumn.ColumnName)
        End Function

        Public Sub SetChihoShohizei4PKingakuNull()
            Me(Me.tableT_Shz8perShinkokushoKani.ChihoShohizei4PKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsChihoShohizei4PKingakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.ChihoShohizei4PKingakuKbnColumn.ColumnName)
        End Function

        Public Sub SetChihoShohizei4PKingakuKbnNull()
            Me(Me.tableT_Shz8perShinkokushoKani.ChihoShohizei4PKingakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsChihoShohizei6_3PKingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.ChihoShohizei6_3PKingakuColumn.ColumnName)
        End Function

        Public Sub SetChihoShohizei6_3PKingakuNull()
            Me(Me.tableT_Shz8perShinkokushoKani.ChihoShohizei6_3PKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsChihoShohizei6_3PKingakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.ChihoShohizei6_3PKingakuKbnColumn.ColumnName)
        End Function

        Public Sub SetChihoShohizei6_3PKingakuKbnNull()
            Me(Me.tableT_Shz8perShinkokushoKani.ChihoShohizei6_3PKingakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The bank and branch columns start here. BankName, BankKbn, ShitenName, ShitenNameKbn and
        ''' ShitenKbn are each separate columns with their own null state.
        ''' </summary>
        Public Function IsBankNameNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.BankNameColumn.ColumnName)
        End Function

        Public Sub SetBankNameNull()
            Me(Me.tableT_Shz8perShinkokushoKani.BankNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBankKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.BankKbnColumn.ColumnName)
        End Function

        Public Sub SetBankKbnNull()
            Me(Me.tableT_Shz8perShinkokushoKani.BankKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShitenNameNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.ShitenNameColumn.ColumnName)
        End Function

        Public Sub SetShitenNameNull()
            Me(Me.tableT_Shz8perShinkokushoKani.ShitenNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShitenNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.ShitenNameKbnColumn.ColumnName)
        End Function

        Public Sub SetShitenNameKbnNull()
            Me(Me.tableT_Shz8perShinkokushoKani.ShitenNameKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsShitenKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.ShitenKbnColumn.ColumnName)
        End Function

        Public Sub SetShitenKbnNull()
            Me(Me.tableT_Shz8perShinkokushoKani.ShitenKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' YokinName has no paired Kbn column. Only KozaBango among the account fields below has
        ''' one.
        ''' </summary>
        Public Function IsYokinNameNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.YokinNameColumn.ColumnName)
        End Function

        Public Sub SetYokinNameNull()
            Me(Me.tableT_Shz8perShinkokushoKani.YokinNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKozaBangoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KozaBangoColumn.ColumnName)
        End Function

        Public Sub SetKozaBangoNull()
            Me(Me.tableT_Shz8perShinkokushoKani.KozaBangoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsKozaBangoKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.KozaBangoKbnColumn.ColumnName)
        End Function

        Public Sub SetKozaBangoKbnNull()
            Me(Me.tableT_Shz8perShinkokushoKani.KozaBangoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' YubinkyokuName, YokinNo1 and YokinNo2 each have only a value column and a single pair of
        ''' null members.
        ''' </summary>
        Public Function IsYubinkyokuNameNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.YubinkyokuNameColumn.ColumnName)
        End Function

        Public Sub SetYubinkyokuNameNull()
            Me(Me.tableT_Shz8perShinkokushoKani.YubinkyokuNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsYokinNo1Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.YokinNo1Column.ColumnName)
        End Function

        Public Sub SetYokinNo1Null()
            Me(Me.tableT_Shz8perShinkokushoKani.YokinNo1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsYokinNo2Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.YokinNo2Column.ColumnName)
        End Function

        Public Sub SetYokinNo2Null()
            Me(Me.tableT_Shz8perShinkokushoKani.YokinNo2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The RangaiUpper and RangaiLower columns, numbered 1 and 2, follow the same plain pattern
        ''' with no Kbn column.
        ''' </summary>
        Public Function IsRangaiUpper1Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.RangaiUpper1Column.ColumnName)
        End Function

        Public Sub SetRangaiUpper1Null()
            Me(Me.tableT_Shz8perShinkokushoKani.RangaiUpper1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRangaiUpper2Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.RangaiUpper2Column.ColumnName)
        End Function

        Public Sub SetRangaiUpper2Null()
            Me(Me.tableT_Shz8perShinkokushoKani.RangaiUpper2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRangaiLower1Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.RangaiLower1Column.ColumnName)
        End Function

        Public Sub SetRangaiLower1Null()
            Me(Me.tableT_Shz8perShinkokushoKani.RangaiLower1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRangaiLower2Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.RangaiLower2Column.ColumnName)
        End Function

        Public Sub SetRangaiLower2Null()
            Me(Me.tableT_Shz8perShinkokushoKani.RangaiLower2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Writing DBNull into RowVersion goes through the same indexer as every other setter. A
        ''' column marked read-only in the schema makes this assignment throw ReadOnlyException, and
        ''' a non-nullable one throws NoNullAllowedException.
        ''' </summary>
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.RowVersionColumn.ColumnName)
        End Function

        Public Sub SetRowVersionNull()
            Me(Me.tableT_Shz8perShinkokushoKani.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' LastUpdateUserID and LastUpdateTime close the column list. Their null members behave
        ''' exactly like the ones above, with no special handling for audit data.
        ''' </summary>
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.LastUpdateUserIDColumn.ColumnName)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableT_Shz8perShinkokushoKani.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.LastUpdateTimeColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Clearing the time stores DBNull rather than a default DateTime. After this call
        ''' IsLastUpdateTimeNull reports True.
        ''' </summary>
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableT_Shz8perShinkokushoKani.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub

    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class T_Shz8perShinkokushoKaniRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' This field holds the row the event refers to. It is set once by the constructor and
        ''' exposed only through the read-only Row property.
        ''' </summary>
        Private eventRow As T_Shz8perShinkokushoKaniRow

        ''' <summary>
        ''' This field holds the DataRowAction reported with the row, such as Add, Change, Delete or
        ''' Commit. It is fixed at construction.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores both arguments as given, with no validation. A Nothing row is kept as Nothing and
        ''' is later returned unchanged by Row.
        ''' </summary>
        Public Sub New(ByVal row As T_Shz8perShinkokushoKaniRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Returns the row passed to the constructor, which is the same row object that lives in
        ''' the table, so handlers that modify it change the table's data.
        ''' </summary>
        Public ReadOnly Property Row() As T_Shz8perShinkokushoKaniRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Returns the action passed to the constructor. Handlers can branch on it, for example to
        ''' skip Delete notifications whose row fields can no longer be read.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Sets the handler signature for row-change events of this table. The sender is an Object and
    ''' e carries the row and its DataRowAction.
    ''' </summary>
    Public Delegate Sub T_Shz8perShinkokushoKaniRowChangeEventHandler(ByVal sender As Object, ByVal e As T_Shz8perShinkokushoKaniRowChangeEvent)

End Class
