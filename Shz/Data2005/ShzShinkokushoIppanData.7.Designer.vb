Option Strict Off
Option Explicit On

Partial Public Class ShzShinkokushoIppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzShinkokushoIppanRow
        Inherits Global.System.Data.DataRow
        
        '''<summary>
        '''Sets the <c>T_ShzShinkokushoIppanDataTable.KappuKijunYuko</c> column to a null value.
        '''</summary>
        Public Sub SetKappuKijunYukoNull()
            Me(Me.tableT_ShzShinkokushoIppan.KappuKijunYukoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets a value indicating whether the <c>T_ShzShinkokushoIppanDataTable.KappuKijunMuko</c> column has a null value.
        '''</summary>
        Public Function IsKappuKijunMukoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.KappuKijunMukoColumn.ColumnName)
        End Function
        
        '''<summary>
        '''Sets the <c>T_ShzShinkokushoIppanDataTable.KappuKijunMuko</c> column to a null value.
        '''</summary>
        Public Sub SetKappuKijunMukoNull()
            Me(Me.tableT_ShzShinkokushoIppan.KappuKijunMukoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets a value indicating whether the <c>T_ShzShinkokushoIppanDataTable.NobebaraiKijunYuko</c> column has a null value.
        '''</summary>
        Public Function IsNobebaraiKijunYukoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.NobebaraiKijunYukoColumn.ColumnName)
        End Function
        
        '''<summary>
        '''Sets the <c>T_ShzShinkokushoIppanDataTable.NobebaraiKijunYuko</c> column to a null value.
        '''</summary>
        Public Sub SetNobebaraiKijunYukoNull()
            Me(Me.tableT_ShzShinkokushoIppan.NobebaraiKijunYukoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets a value indicating whether the <c>T_ShzShinkokushoIppanDataTable.NobebaraiKijunMuko</c> column has a null value.
        '''</summary>
        Public Function IsNobebaraiKijunMukoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.NobebaraiKijunMukoColumn.ColumnName)
        End Function
        
        '''<summary>
        '''Sets the <c>T_ShzShinkokushoIppanDataTable.NobebaraiKijunMuko</c> column to a null value.
        '''</summary>
        Public Sub SetNobebaraiKijunMukoNull()
            Me(Me.tableT_ShzShinkokushoIppan.NobebaraiKijunMukoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets a value indicating whether the <c>T_ShzShinkokushoIppanDataTable.KojiShinkoKijunYuko</c> column has a null value.
        '''</summary>
        Public Function IsKojiShinkoKijunYukoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.KojiShinkoKijunYukoColumn.ColumnName)
        End Function
        
        '''<summary>
        '''Sets the <c>T_ShzShinkokushoIppanDataTable.KojiShinkoKijunYuko</c> column to a null value.
        '''</summary>
        Public Sub SetKojiShinkoKijunYukoNull()
            Me(Me.tableT_ShzShinkokushoIppan.KojiShinkoKijunYukoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets a value indicating whether the <c>T_ShzShinkokushoIppanDataTable.KojiShinkoKijunMuko</c> column has a null value.
        '''</summary>
        Public Function IsKojiShinkoKijunMukoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.KojiShinkoKijunMukoColumn.ColumnName)
        End Function
        
        '''<summary>
        '''Sets the <c>T_ShzShinkokushoIppanDataTable.KojiShinkoKijunMuko</c> column to a null value.
        '''</summary>
        Public Sub SetKojiShinkoKijunMukoNull()
            Me(Me.tableT_ShzShinkokushoIppan.KojiShinkoKijunMukoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets a value indicating whether the <c>T_ShzShinkokushoIppanDataTable.GenkinShugiYuko</c> column has a null value.
        '''</summary>
        Public Function IsGenkinShugiYukoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.GenkinShugiYukoColumn.ColumnName)
        End Function
        
        '''<summary>
        '''Sets the <c>T_ShzShinkokushoIppanDataTable.GenkinShugiYuko</c> column to a null value.
        '''</summary>
        Public Sub SetGenkinShugiYukoNull()
            Me(Me.tableT_ShzShinkokushoIppan.GenkinShugiYukoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets a value indicating whether the <c>T_ShzShinkokushoIppanDataTable.GenkinShugiMuko</c> column has a null value.
        '''</summary>
        Public Function IsGenkinShugiMukoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.GenkinShugiMukoColumn.ColumnName)
        End Function
        
        '''<summary>
        '''Sets the <c>T_ShzShinkokushoIppanDataTable.GenkinShugiMuko</c> column to a null value.
        '''</summary>
        Public Sub SetGenkinShugiMukoNull()
            Me(Me.tableT_ShzShinkokushoIppan.GenkinShugiMukoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets a value indicating whether the <c>T_ShzShinkokushoIppanDataTable.TokureiYuko</c> column has a null value.
        '''</summary>
        Public Function IsTokureiYukoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.TokureiYukoColumn.ColumnName)
        End Function
        
        '''<summary>
        '''Sets the <c>T_ShzShinkokushoIppanDataTable.TokureiYuko</c> column to a null value.
        '''</summary>
        Public Sub SetTokureiYukoNull()
            Me(Me.tableT_ShzShinkokushoIppan.TokureiYukoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets a value indicating whether the <c>T_ShzShinkokushoIppanDataTable.TokureiMuko</c> column has a null value.
        '''</summary>
        Public Function IsTokureiMukoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.TokureiMukoColumn.ColumnName)
        End Function
        
        '''<summary>
        '''Sets the <c>T_ShzShinkokushoIppanDataTable.TokureiMuko</c> column to a null value.
        '''</summary>
        Public Sub SetTokureiMukoNull()
            Me(Me.tableT_ShzShinkokushoIppan.TokureiMukoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets a value indicating whether the <c>T_ShzShinkokushoIppanDataTable.KoujoZeigakuCalc</c> column has a null value.
        '''</summary>
        Public Function IsKoujoZeigakuCalcNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.KoujoZeigakuCalcColumn.ColumnName)
        End Function
        
        '''<summary>
        '''Sets the <c>T_ShzShinkokushoIppanDataTable.KoujoZeigakuCalc</c> column to a null value.
        '''</summary>
        Public Sub SetKoujoZeigakuCalcNull()
            Me(Me.tableT_ShzShinkokushoIppan.KoujoZeigakuCalcColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets a value indicating whether the <c>T_ShzShinkokushoIppanDataTable.KazeiHyojun4PKingaku</c> column has a null value.
        '''</summary>
        Public Function IsKazeiHyojun4PKingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.KazeiHyojun4PKingakuColumn.ColumnName)
        End Function
        
        '''<summary>
        '''Sets the <c>T_ShzShinkokushoIppanDataTable.KazeiHyojun4PKingaku</c> column to a null value.
        '''</summary>
        Public Sub SetKazeiHyojun4PKingakuNull()
            Me(Me.tableT_ShzShinkokushoIppan.KazeiHyojun4PKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets a value indicating whether the <c>T_ShzShinkokushoIppanDataTable.KazeiHyojun3PKingaku</c> column has a null value.
        '''</summary>
        Public Function IsKazeiHyojun3PKingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.KazeiHyojun3PKingakuColumn.ColumnName)
        End Function
        
        '''<summary>
        '''Sets the <c>T_ShzShinkokushoIppanDataTable.KazeiHyojun3PKingaku</c> column to a null value.
        '''</summary>
        Public Sub SetKazeiHyojun3PKingakuNull()
            Me(Me.tableT_ShzShinkokushoIppan.KazeiHyojun3PKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets a value indicating whether the <c>T_ShzShinkokushoIppanDataTable.KazeiHyojunBlankName</c> column has a null value.
        '''</summary>
        Public Function IsKazeiHyojunBlankNameNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.KazeiHyojunBlankNameColumn.ColumnName)
        End Function
        
        '''<summary>
        '''Sets the <c>T_ShzShinkokushoIppanDataTable.KazeiHyojunBlankName</c> column to a null value.
        '''</summary>
        Public Sub SetKazeiHyojunBlankNameNull()
            Me(Me.tableT_ShzShinkokushoIppan.KazeiHyojunBlankNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets a value indicating whether the <c>T_ShzShinkokushoIppanDataTable.KazeiHyojunBlankKingaku</c> column has a null value.
        '''</summary>
        Public Function IsKazeiHyojunBlankKingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.KazeiHyojunBlankKingakuColumn.ColumnName)
        End Function
        
        '''<summary>
        '''Sets the <c>T_ShzShinkokushoIppanDataTable.KazeiHyojunBlankKingaku</c> column to a null value.
        '''</summary>
        Public Sub SetKazeiHyojunBlankKingakuNull()
            Me(Me.tableT_ShzShinkokushoIppan.KazeiHyojunBlankKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets a value indicating whether the <c>T_ShzShinkokushoIppanDataTable.Shohizei4PKingaku</c> column has a null value.
        '''</summary>
        Public Function IsShohizei4PKingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.Shohizei4PKingakuColumn.ColumnName)
        End Function
        
        '''<summary>
        '''Sets the <c>T_ShzShinkokushoIppanDataTable.Shohizei4PKingaku</c> column to a null value.
        '''</summary>
        Public Sub SetShohizei4PKingakuNull()
            Me(Me.tableT_ShzShinkokushoIppan.Shohizei4PKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets a value indicating whether the <c>T_ShzShinkokushoIppanDataTable.Shohizei3PKingaku</c> column has a null value.
        '''</summary>
        Public Function IsShohizei3PKingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.Shohizei3PKingakuColumn.ColumnName)
        End Function
        
        '''<summary>
        '''Sets the <c>T_ShzShinkokushoIppanDataTable.Shohizei3PKingaku</c> column to a null value.
        '''</summary>
        Public Sub SetShohizei3PKingakuNull()
            Me(Me.tableT_ShzShinkokushoIppan.Shohizei3PKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets a value indicating whether the <c>T_ShzShinkokushoIppanDataTable.ShohizeiBlankName</c> column has a null value.
        '''</summary>
        Public Function IsShohizeiBlankNameNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.ShohizeiBlankNameColumn.ColumnName)
        End Function
        
        '''<summary>
        '''Sets the <c>T_ShzShinkokushoIppanDataTable.ShohizeiBlankName</c> column to a null value.
        '''</summary>
        Public Sub SetShohizeiBlankNameNull()
            Me(Me.tableT_ShzShinkokushoIppan.ShohizeiBlankNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets a value indicating whether the <c>T_ShzShinkokushoIppanDataTable.ShohizeiBlankKingaku</c> column has a null value.
        '''</summary>
        Public Function IsShohizeiBlankKingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.ShohizeiBlankKingakuColumn.ColumnName)
        End Function
        
        '''<summary>
        '''Sets the <c>T_ShzShinkokushoIppanDataTable.ShohizeiBlankKingaku</c> column to a null value.
        '''</summary>
        Public Sub SetShohizeiBlankKingakuNull()
            Me(Me.tableT_ShzShinkokushoIppan.ShohizeiBlankKingakuColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets a value indicating whether the <c>T_ShzShinkokushoIppanDataTable.KijunkikanKazeiuriage</c> column has a null value.
        '''</summary>
        Public Function IsKijunkikanKazeiuriageNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.KijunkikanKazeiuriageColumn.ColumnName)
        End Function
        
        '''<summary>
        '''Sets the <c>T_ShzShinkokushoIppanDataTable.KijunkikanKazeiuriage</c> column to a null value.
        '''</summary>
        Public Sub SetKijunkikanKazeiuriageNull()
            Me(Me.tableT_ShzShinkokushoIppan.KijunkikanKazeiuriageColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets a value indicating whether the <c>T_ShzShinkokushoIppanDataTable.BankName</c> column has a null value.
        '''</summary>
        Public Function IsBankNameNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.BankNameColumn.ColumnName)
        End Function
        
        '''<summary>
        '''Sets the <c>T_ShzShinkokushoIppanDataTable.BankName</c> column to a null value.
        '''</summary>
        Public Sub SetBankNameNull()
            Me(Me.tableT_ShzShinkokushoIppan.BankNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets a value indicating whether the <c>T_ShzShinkokushoIppanDataTable.BankKbn</c> column has a null value.
        '''</summary>
        Public Function IsBankKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.BankKbnColumn.ColumnName)
        End Function
        
        '''<summary>
        '''Sets the <c>T_ShzShinkokushoIppanDataTable.BankKbn</c> column to a null value.
        '''</summary>
        Public Sub SetBankKbnNull()
            Me(Me.tableT_ShzShinkokushoIppan.BankKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets a value indicating whether the <c>T_ShzShinkokushoIppanDataTable.ShitenName</c> column has a null value.
        '''</summary>
        Public Function IsShitenNameNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.ShitenNameColumn.ColumnName)
        End Function
        
        '''<summary>
        '''Sets the <c>T_ShzShinkokushoIppanDataTable.ShitenName</c> column to a null value.
        '''</summary>
        Public Sub SetShitenNameNull()
            Me(Me.tableT_ShzShinkokushoIppan.ShitenNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets a value indicating whether the <c>T_ShzShinkokushoIppanDataTable.ShitenNameKbn</c> column has a null value.
        '''</summary>
        Public Function IsShitenNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.ShitenNameKbnColumn.ColumnName)
        End Function
        
        '''<summary>
        '''Sets the <c>T_ShzShinkokushoIppanDataTable.ShitenNameKbn</c> column to a null value.
        '''</summary>
        Public Sub SetShitenNameKbnNull()
            Me(Me.tableT_ShzShinkokushoIppan.ShitenNameKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets a value indicating whether the <c>T_ShzShinkokushoIppanDataTable.ShitenKbn</c> column has a null value.
        '''</summary>
        Public Function IsShitenKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.ShitenKbnColumn.ColumnName)
        End Function
        
        '''<summary>
        '''Sets the <c>T_ShzShinkokushoIppanDataTable.ShitenKbn</c> column to a null value.
        '''</summary>
        Public Sub SetShitenKbnNull()
            Me(Me.tableT_ShzShinkokushoIppan.ShitenKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets a value indicating whether the <c>T_ShzShinkokushoIppanDataTable.YokinName</c> column has a null value.
        '''</summary>
        Public Function IsYokinNameNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.YokinNameColumn.ColumnName)
        End Function
        
        '''<summary>
        '''Sets the <c>T_ShzShinkokushoIppanDataTable.YokinName</c> column to a null value.
        '''</summary>
        Public Sub SetYokinNameNull()
            Me(Me.tableT_ShzShinkokushoIppan.YokinNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets a value indicating whether the <c>T_ShzShinkokushoIppanDataTable.KozaBango</c> column has a null value.
        '''</summary>
        Public Function IsKozaBangoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.KozaBangoColumn.ColumnName)
        End Function
        
        '''<summary>
        '''Sets the <c>T_ShzShinkokushoIppanDataTable.KozaBango</c> column to a null value.
        '''</summary>
        Public Sub SetKozaBangoNull()
            Me(Me.tableT_ShzShinkokushoIppan.KozaBangoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets a value indicating whether the <c>T_ShzShinkokushoIppanDataTable.KozaBangoKbn</c> column has a null value.
        '''</summary>
        Public Function IsKozaBangoKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.KozaBangoKbnColumn.ColumnName)
        End Function
        
        '''<summary>
        '''Sets the <c>T_ShzShinkokushoIppanDataTable.KozaBangoKbn</c> column to a null value.
        '''</summary>
        Public Sub SetKozaBangoKbnNull()
            Me(Me.tableT_ShzShinkokushoIppan.KozaBangoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets a value indicating whether the <c>T_ShzShinkokushoIppanDataTable.YubinkyokuName</c> column has a null value.
        '''</summary>
        Public Function IsYubinkyokuNameNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.YubinkyokuNameColumn.ColumnName)
        End Function
        
        '''<summary>
        '''Sets the <c>T_ShzShinkokushoIppanDataTable.YubinkyokuName</c> column to a null value.
        '''</summary>
        Public Sub SetYubinkyokuNameNull()
            Me(Me.tableT_ShzShinkokushoIppan.YubinkyokuNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets a value indicating whether the <c>T_ShzShinkokushoIppanDataTable.YokinNo1</c> column has a null value.
        '''</summary>
        Public Function IsYokinNo1Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.YokinNo1Column.ColumnName)
        End Function
        
        '''<summary>
        '''Sets the <c>T_ShzShinkokushoIppanDataTable.YokinNo1</c> column to a null value.
        '''</summary>
        Public Sub SetYokinNo1Null()
            Me(Me.tableT_ShzShinkokushoIppan.YokinNo1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets a value indicating whether the <c>T_ShzShinkokushoIppanDataTable.YokinNo2</c> column has a null value.
        '''</summary>
        Public Function IsYokinNo2Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.YokinNo2Column.ColumnName)
        End Function
        
        '''<summary>
        '''Sets the <c>T_ShzShinkokushoIppanDataTable.YokinNo2</c> column to a null value.
        '''</summary>
        Public Sub SetYokinNo2Null()
            Me(Me.tableT_ShzShinkokushoIppan.YokinNo2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets a value indicating whether the <c>T_ShzShinkokushoIppanDataTable.RangaiUpper1</c> column has a null value.
        '''</summary>
        Public Function IsRangaiUpper1Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.RangaiUpper1Column.ColumnName)
        End Function
        
        '''<summary>
        '''Sets the <c>T_ShzShinkokushoIppanDataTable.RangaiUpper1</c> column to a null value.
        '''</summary>
        Public Sub SetRangaiUpper1Null()
            Me(Me.tableT_ShzShinkokushoIppan.RangaiUpper1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets a value indicating whether the <c>T_ShzShinkokushoIppanDataTable.RangaiUpper2</c> column has a null value.
        '''</summary>
        Public Function IsRangaiUpper2Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.RangaiUpper2Column.ColumnName)
        End Function
        
        '''<summary>
        '''Sets the <c>T_ShzShinkokushoIppanDataTable.RangaiUpper2</c> column to a null value.
        '''</summary>
        Public Sub SetRangaiUpper2Null()
            Me(Me.tableT_ShzShinkokushoIppan.RangaiUpper2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets a value indicating whether the <c>T_ShzShinkokushoIppanDataTable.RangaiLower1</c> column has a null value.
        '''</summary>
        Public Function IsRangaiLower1Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.RangaiLower1Column.ColumnName)
        End Function
        
        '''<summary>
        '''Sets the <c>T_ShzShinkokushoIppanDataTable.RangaiLower1</c> column to a null value.
        '''</summary>
        Public Sub SetRangaiLower1Null()
            Me(Me.tableT_ShzShinkokushoIppan.RangaiLower1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets a value indicating whether the <c>T_ShzShinkokushoIppanDataTable.RangaiLower2</c> column has a null value.
        '''</summary>
        Public Function IsRangaiLower2Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.RangaiLower2Column.ColumnName)
        End Function
        
        '''<summary>
        '''Sets the <c>T_ShzShinkokushoIppanDataTable.RangaiLower2</c> column to a null value.
        '''</summary>
        Public Sub SetRangaiLower2Null()
            Me(Me.tableT_ShzShinkokushoIppan.RangaiLower2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets a value indicating whether the <c>T_ShzShinkokushoIppanDataTable.RowVersion</c> column has a null value.
        '''</summary>
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.RowVersionColumn.ColumnName)
        End Function
        
        '''<summary>
        '''Sets the <c>T_ShzShinkokushoIppanDataTable.RowVersion</c> column to a null value.
        '''</summary>
        Public Sub SetRowVersionNull()
            Me(Me.tableT_ShzShinkokushoIppan.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets a value indicating whether the <c>T_ShzShinkokushoIppanDataTable.LastUpdateUserID</c> column has a null value.
        '''</summary>
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        '''<summary>
        '''Sets the <c>T_ShzShinkokushoIppanDataTable.LastUpdateUserID</c> column to a null value.
        '''</summary>
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableT_ShzShinkokushoIppan.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        '''<summary>
        '''Gets a value indicating whether the <c>T_ShzShinkokushoIppanDataTable.LastUpdateTime</c> column has a null value.
        '''</summary>
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoIppan.LastUpdateTimeColumn.ColumnName)
        End Function
        
        '''<summary>
        '''Sets the <c>T_ShzShinkokushoIppanDataTable.LastUpdateTime</c> column to a null value.
        '''</summary>
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableT_ShzShinkokushoIppan.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class T_ShzShinkokushoIppanRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As T_ShzShinkokushoIppanRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As T_ShzShinkokushoIppanRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As T_ShzShinkokushoIppanRow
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
    
    Public Delegate Sub T_ShzShinkokushoIppanRowChangeEventHandler(ByVal sender As Object, ByVal e As T_ShzShinkokushoIppanRowChangeEvent)
End Class
