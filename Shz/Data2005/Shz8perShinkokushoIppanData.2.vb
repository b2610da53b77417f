'''<summary>
'''申告書一般用データクラス
'''</summary>
Partial Public Class Shz8perShinkokushoIppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz8perShinkokushoIppanRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Reads the column's current name from the row's table on each call and passes it to
        ''' DataRow.IsNull. IsNull finds the column by name in the table's column collection. It
        ''' returns True only when the stored value is DBNull, not for other values such as zero.
        ''' Each Is...Null method below works the same way for its own column.
        ''' </summary>
        Public Function IsKojiShinkoKijunMukoNull() As Boolean
            ' On a Deleted row, DataRow.IsNull has no current value to read and throws instead of
            ' answering, so callers iterating a table with deleted rows must skip them first.
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.KojiShinkoKijunMukoColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Assigns DBNull through the row's string indexer, so the normal write rules apply. If the
        ''' column disallows nulls, the assignment throws. The column change events fire. Outside an
        ''' explicit BeginEdit, a row that was Unchanged becomes Modified until AcceptChanges or
        ''' RejectChanges runs. Every Set...Null method below writes the same way and shares these
        ''' rules.
        ''' </summary>
        Public Sub SetKojiShinkoKijunMukoNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.KojiShinkoKijunMukoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The Yuko and Muko columns each keep their own null state. Clearing GenkinShugiYuko
        ''' leaves GenkinShugiMuko unchanged, so a caller that wants both blank must call both
        ''' setters, in either order.
        ''' </summary>
        Public Function IsGenkinShugiYukoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.GenkinShugiYukoColumn.ColumnName)
        End Function
        
        Public Sub SetGenkinShugiYukoNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.GenkinShugiYukoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test this before casting the value to a value type: a DBNull value cannot be converted
        ''' to Integer, Decimal or Boolean, and such a cast throws InvalidCastException.
        ''' </summary>
        Public Function IsGenkinShugiMukoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.GenkinShugiMukoColumn.ColumnName)
        End Function
        
        Public Sub SetGenkinShugiMukoNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.GenkinShugiMukoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A row newly created from the table starts each column at that column's DefaultValue.
        ''' That value is DBNull unless a default has been set, so this check normally returns True
        ''' on a fresh row until TokureiYuko is assigned.
        ''' </summary>
        Public Function IsTokureiYukoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.TokureiYukoColumn.ColumnName)
        End Function
        
        Public Sub SetTokureiYukoNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.TokureiYukoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The Tokurei pair follows the same independence rule as the GenkinShugi pair above. Here
        ''' TokureiMuko can be non-null while TokureiYuko is DBNull.
        ''' </summary>
        Public Function IsTokureiMukoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.TokureiMukoColumn.ColumnName)
        End Function
        
        Public Sub SetTokureiMukoNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.TokureiMukoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The check looks only at KoujoZeigakuCalc's own stored value. Nothing in these helpers
        ''' derives or refreshes it from other columns.
        ''' </summary>
        Public Function IsKoujoZeigakuCalcNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.KoujoZeigakuCalcColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clearing KoujoZeigakuCalc changes only that one cell. Columns that hold amounts are not
        ''' recalculated or cleared along with it.
        ''' </summary>
        Public Sub SetKoujoZeigakuCalcNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.KoujoZeigakuCalcColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Because the column is found by name at call time, the result follows whatever ColumnName
        ''' the table's column carries when the call is made.
        ''' </summary>
        Public Function IsKijunkikanKazeiuriageNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.KijunkikanKazeiuriageColumn.ColumnName)
        End Function
        
        Public Sub SetKijunkikanKazeiuriageNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.KijunkikanKazeiuriageColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each amount column is paired with a Kbn column that has its own null state. For example,
        ''' after SetKazeiHyojun3PKingakuNull, IsKazeiHyojun3PKingakuNull returns True.
        ''' IsKazeiHyojun3PKingakuKbnNull still returns False if the Kbn column held a value before.
        ''' </summary>
        Public Function IsKazeiHyojun3PKingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.KazeiHyojun3PKingakuColumn.ColumnName)
        End Function
        
        Public Sub SetKazeiHyojun3PKingakuNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.KazeiHyojun3PKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiHyojun3PKingakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.KazeiHyojun3PKingakuKbnColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clearing the Kbn column leaves the matching KazeiHyojun3PKingaku amount in place. Code
        ''' that treats the pair as a unit must clear or test both.
        ''' </summary>
        Public Sub SetKazeiHyojun3PKingakuKbnNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.KazeiHyojun3PKingakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The 4P pair repeats the 3P pattern with separate columns, so the state of the 3P columns
        ''' never affects these results.
        ''' </summary>
        Public Function IsKazeiHyojun4PKingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.KazeiHyojun4PKingakuColumn.ColumnName)
        End Function
        
        Public Sub SetKazeiHyojun4PKingakuNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.KazeiHyojun4PKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiHyojun4PKingakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.KazeiHyojun4PKingakuKbnColumn.ColumnName)
        End Function
        
        Public Sub SetKazeiHyojun4PKingakuKbnNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.KazeiHyojun4PKingakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The underscore is part of the column's identifier. The 6_3P helpers address their own
        ''' column like every other pair here.
        ''' </summary>
        Public Function IsKazeiHyojun6_3PKingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.KazeiHyojun6_3PKingakuColumn.ColumnName)
        End Function
        
        Public Sub SetKazeiHyojun6_3PKingakuNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.KazeiHyojun6_3PKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiHyojun6_3PKingakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.KazeiHyojun6_3PKingakuKbnColumn.ColumnName)
        End Function
        
        Public Sub SetKazeiHyojun6_3PKingakuKbnNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.KazeiHyojun6_3PKingakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' For the blank entries, the Kbn check comes before the amount check in this class. The
        ''' two columns are still independent and may be tested in either order.
        ''' </summary>
        Public Function IsKazeiHyojunBlankKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.KazeiHyojunBlankKbnColumn.ColumnName)
        End Function
        
        Public Sub SetKazeiHyojunBlankKbnNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.KazeiHyojunBlankKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiHyojunBlankKingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.KazeiHyojunBlankKingakuColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Storing DBNull here is not the same as storing a zero amount. Code that needs a total
        ''' must decide how to treat a null KazeiHyojunBlankKingaku before adding it.
        ''' </summary>
        Public Sub SetKazeiHyojunBlankKingakuNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.KazeiHyojunBlankKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The Shohizei amount and Kbn columns are separate from the KazeiHyojun ones. Clearing a
        ''' KazeiHyojun column leaves the Shohizei value with the same rate label untouched.
        ''' </summary>
        Public Function IsShohizei3PKingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.Shohizei3PKingakuColumn.ColumnName)
        End Function
        
        Public Sub SetShohizei3PKingakuNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.Shohizei3PKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsShohizei3PKingakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.Shohizei3PKingakuKbnColumn.ColumnName)
        End Function
        
        Public Sub SetShohizei3PKingakuKbnNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.Shohizei3PKingakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsShohizei4PKingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.Shohizei4PKingakuColumn.ColumnName)
        End Function
        
        Public Sub SetShohizei4PKingakuNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.Shohizei4PKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsShohizei4PKingakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.Shohizei4PKingakuKbnColumn.ColumnName)
        End Function
        
        Public Sub SetShohizei4PKingakuKbnNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.Shohizei4PKingakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' As with the other rate groups, the 6_3P amount and its Kbn are tested on their own. True
        ''' here says nothing about Shohizei6_3PKingakuKbn.
        ''' </summary>
        Public Function IsShohizei6_3PKingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.Shohizei6_3PKingakuColumn.ColumnName)
        End Function
        
        Public Sub SetShohizei6_3PKingakuNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.Shohizei6_3PKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsShohizei6_3PKingakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.Shohizei6_3PKingakuKbnColumn.ColumnName)
        End Function
        
        Public Sub SetShohizei6_3PKingakuKbnNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.Shohizei6_3PKingakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsShohizeiBlankKingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.ShohizeiBlankKingakuColumn.ColumnName)
        End Function
        
        Public Sub SetShohizeiBlankKingakuNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.ShohizeiBlankKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The ChihoShohizei helpers follow the same pair rule as the Shohizei group. Each check
        ''' reads a single column of the current row.
        ''' </summary>
        Public Function IsChihoShohizei4PKingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.ChihoShohizei4PKingakuColumn.ColumnName)
        End Function
        
        Public Sub SetChihoShohizei4PKingakuNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.ChihoShohizei4PKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsChihoShohizei4PKingakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.ChihoShohizei4PKingakuKbnColumn.ColumnName)
        End Function
        
        Public Sub SetChihoShohizei4PKingakuKbnNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.ChihoShohizei4PKingakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsChihoShohizei6_3PKingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.ChihoShohizei6_3PKingakuColumn.ColumnName)
        End Function
        
        Public Sub SetChihoShohizei6_3PKingakuNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.ChihoShohizei6_3PKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsChihoShohizei6_3PKingakuKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.ChihoShohizei6_3PKingakuKbnColumn.ColumnName)
        End Function
        
        Public Sub SetChihoShohizei6_3PKingakuKbnNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.ChihoShohizei6_3PKingakuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The ChihoShohizei blank pair again keeps Kbn and Kingaku apart. A True from this check
        ''' does not mean ChihoShohizeiBlankKingaku is null.
        ''' </summary>
        Public Function IsChihoShohizeiBlankKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.ChihoShohizeiBlankKbnColumn.ColumnName)
        End Function
        
        Public Sub SetChihoShohizeiBlankKbnNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.ChihoShohizeiBlankKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsChihoShohizeiBlankKingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.ChihoShohizeiBlankKingakuColumn.ColumnName)
        End Function
        
        Public Sub SetChihoShohizeiBlankKingakuNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.ChihoShohizeiBlankKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The bank, branch and account fields are cleared one at a time. SetBankNameNull leaves
        ''' BankKbn, ShitenName and KozaBango as they were, so blanking all of them needs every
        ''' setter in this group.
        ''' </summary>
        Public Function IsBankNameNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.BankNameColumn.ColumnName)
        End Function
        
        Public Sub SetBankNameNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.BankNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsBankKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.BankKbnColumn.ColumnName)
        End Function
        
        Public Sub SetBankKbnNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.BankKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' ShitenName, ShitenNameKbn and ShitenKbn are three distinct columns. A null ShitenName
        ''' does not imply that either Kbn column is null.
        ''' </summary>
        Public Function IsShitenNameNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.ShitenNameColumn.ColumnName)
        End Function
        
        Public Sub SetShitenNameNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.ShitenNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsShitenNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.ShitenNameKbnColumn.ColumnName)
        End Function
        
        Public Sub SetShitenNameKbnNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.ShitenNameKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsShitenKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.ShitenKbnColumn.ColumnName)
        End Function
        
        Public Sub SetShitenKbnNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.ShitenKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsYokinNameNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.YokinNameColumn.ColumnName)
        End Function
        
        Public Sub SetYokinNameNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.YokinNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Only DBNull counts as null here. Any other stored KozaBango value, of whatever length,
        ''' makes this return False.
        ''' </summary>
        Public Function IsKozaBangoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.KozaBangoColumn.ColumnName)
        End Function
        
        Public Sub SetKozaBangoNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.KozaBangoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKozaBangoKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.KozaBangoKbnColumn.ColumnName)
        End Function
        
        Public Sub SetKozaBangoKbnNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.KozaBangoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsYubinkyokuNameNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.YubinkyokuNameColumn.ColumnName)
        End Function
        
        Public Sub SetYubinkyokuNameNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.YubinkyokuNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' YokinNo1 and YokinNo2 are separate columns. Clearing one leaves the other as stored.
        ''' </summary>
        Public Function IsYokinNo1Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.YokinNo1Column.ColumnName)
        End Function
        
        Public Sub SetYokinNo1Null()
            Me(Me.tableT_Shz8perShinkokushoIppan.YokinNo1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsYokinNo2Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.YokinNo2Column.ColumnName)
        End Function
        
        Public Sub SetYokinNo2Null()
            Me(Me.tableT_Shz8perShinkokushoIppan.YokinNo2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The four Rangai columns are checked and cleared one by one. None of them is linked to
        ''' another by these helpers.
        ''' </summary>
        Public Function IsRangaiUpper1Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.RangaiUpper1Column.ColumnName)
        End Function
        
        Public Sub SetRangaiUpper1Null()
            Me(Me.tableT_Shz8perShinkokushoIppan.RangaiUpper1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRangaiUpper2Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.RangaiUpper2Column.ColumnName)
        End Function
        
        Public Sub SetRangaiUpper2Null()
            Me(Me.tableT_Shz8perShinkokushoIppan.RangaiUpper2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRangaiLower1Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.RangaiLower1Column.ColumnName)
        End Function
        
        Public Sub SetRangaiLower1Null()
            Me(Me.tableT_Shz8perShinkokushoIppan.RangaiLower1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRangaiLower2Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.RangaiLower2Column.ColumnName)
        End Function
        
        Public Sub SetRangaiLower2Null()
            Me(Me.tableT_Shz8perShinkokushoIppan.RangaiLower2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Setting RowVersion to DBNull is an ordinary column write. It is unrelated to the
        ''' DataRowVersion enumeration, which selects the Original, Current or Proposed value of a
        ''' cell. Like any write, it can move the row to Modified.
        ''' </summary>
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.RowVersionColumn.ColumnName)
        End Function
        
        Public Sub SetRowVersionNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The LastUpdate helpers only test or store DBNull. Nothing in this class fills
        ''' LastUpdateUserID or LastUpdateTime when other columns change.
        ''' </summary>
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoIppan.LastUpdateTimeColumn.ColumnName)
        End Function
        
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableT_Shz8perShinkokushoIppan.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class T_Shz8perShinkokushoIppanRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the row the event concerns. Row is a reference type, so a handler reading it sees
        ''' the live row and any edits made to it after the event was raised.
        ''' </summary>
        Private eventRow As T_Shz8perShinkokushoIppanRow
        
        ''' <summary>
        ''' Records the kind of change the event reports, using the framework's DataRowAction values
        ''' such as Add, Change, Delete or Commit.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both arguments without checks. A Nothing row is accepted, and Row then returns
        ''' Nothing. The class is marked DebuggerStepThrough, so the debugger steps over this
        ''' constructor and these getters.
        ''' </summary>
        Public Sub New(ByVal row As T_Shz8perShinkokushoIppanRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Has no setter, so a handler cannot swap the reported row. It can still change the row's
        ''' contents through the returned reference.
        ''' </summary>
        Public ReadOnly Property Row() As T_Shz8perShinkokushoIppanRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Read-only like Row. The action is fixed when the event object is built and stays the
        ''' same for every handler that receives it.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Signature that handlers of this row's change events must match. The sender is whatever
    ''' object raises the event, and e carries the row together with the DataRowAction describing
    ''' the change.
    ''' </summary>
    Public Delegate Sub T_Shz8perShinkokushoIppanRowChangeEventHandler(ByVal sender As Object, ByVal e As T_Shz8perShinkokushoIppanRowChangeEvent)
End Class
