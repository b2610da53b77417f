Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ShzShinkokushoIppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzShinkokushoIppanRow
        Inherits Global.System.Data.DataRow
        
        Public Property NobebaraiKijunMuko() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableT_ShzShinkokushoIppan.NobebaraiKijunMukoColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.NobebaraiKijunMukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKojiShinkoKijunYuko() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.KojiShinkoKijunYukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.KojiShinkoKijunYukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojiShinkoKijunYuko() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableT_ShzShinkokushoIppan.KojiShinkoKijunYukoColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.KojiShinkoKijunYukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKojiShinkoKijunMuko() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.KojiShinkoKijunMukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.KojiShinkoKijunMukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KojiShinkoKijunMuko() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableT_ShzShinkokushoIppan.KojiShinkoKijunMukoColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.KojiShinkoKijunMukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NGenkinShugiYuko() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.GenkinShugiYukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.GenkinShugiYukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GenkinShugiYuko() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableT_ShzShinkokushoIppan.GenkinShugiYukoColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.GenkinShugiYukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NGenkinShugiMuko() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.GenkinShugiMukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.GenkinShugiMukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GenkinShugiMuko() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableT_ShzShinkokushoIppan.GenkinShugiMukoColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.GenkinShugiMukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NTokureiYuko() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.TokureiYukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.TokureiYukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokureiYuko() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableT_ShzShinkokushoIppan.TokureiYukoColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.TokureiYukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NTokureiMuko() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.TokureiMukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.TokureiMukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TokureiMuko() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableT_ShzShinkokushoIppan.TokureiMukoColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.TokureiMukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKoujoZeigakuCalc() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.KoujoZeigakuCalcColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.KoujoZeigakuCalcColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KoujoZeigakuCalc() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableT_ShzShinkokushoIppan.KoujoZeigakuCalcColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.KoujoZeigakuCalcColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKazeiHyojun4PKingaku() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.KazeiHyojun4PKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.KazeiHyojun4PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiHyojun4PKingaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ShzShinkokushoIppan.KazeiHyojun4PKingakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.KazeiHyojun4PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKazeiHyojun3PKingaku() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.KazeiHyojun3PKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.KazeiHyojun3PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiHyojun3PKingaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ShzShinkokushoIppan.KazeiHyojun3PKingakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.KazeiHyojun3PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKazeiHyojunBlankName() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.KazeiHyojunBlankNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.KazeiHyojunBlankNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiHyojunBlankName() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableT_ShzShinkokushoIppan.KazeiHyojunBlankNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.KazeiHyojunBlankNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKazeiHyojunBlankKingaku() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.KazeiHyojunBlankKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.KazeiHyojunBlankKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiHyojunBlankKingaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ShzShinkokushoIppan.KazeiHyojunBlankKingakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.KazeiHyojunBlankKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NShohizei4PKingaku() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.Shohizei4PKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.Shohizei4PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei4PKingaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ShzShinkokushoIppan.Shohizei4PKingakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.Shohizei4PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NShohizei3PKingaku() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.Shohizei3PKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.Shohizei3PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei3PKingaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ShzShinkokushoIppan.Shohizei3PKingakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.Shohizei3PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NShohizeiBlankName() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.ShohizeiBlankNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.ShohizeiBlankNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeiBlankName() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableT_ShzShinkokushoIppan.ShohizeiBlankNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.ShohizeiBlankNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NShohizeiBlankKingaku() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.ShohizeiBlankKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.ShohizeiBlankKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeiBlankKingaku() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ShzShinkokushoIppan.ShohizeiBlankKingakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.ShohizeiBlankKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKijunkikanKazeiuriage() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.KijunkikanKazeiuriageColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.KijunkikanKazeiuriageColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KijunkikanKazeiuriage() As Decimal
            Get
                Try 
                    Return CType(NullReplace.NDec(Me(Me.tableT_ShzShinkokushoIppan.KijunkikanKazeiuriageColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.KijunkikanKazeiuriageColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NBankName() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.BankNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.BankNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BankName() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableT_ShzShinkokushoIppan.BankNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.BankNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NBankKbn() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.BankKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.BankKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BankKbn() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableT_ShzShinkokushoIppan.BankKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.BankKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NShitenName() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.ShitenNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.ShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShitenName() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableT_ShzShinkokushoIppan.ShitenNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.ShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NShitenNameKbn() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.ShitenNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.ShitenNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShitenNameKbn() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableT_ShzShinkokushoIppan.ShitenNameKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.ShitenNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NShitenKbn() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.ShitenKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.ShitenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShitenKbn() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableT_ShzShinkokushoIppan.ShitenKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.ShitenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NYokinName() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.YokinNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.YokinNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YokinName() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableT_ShzShinkokushoIppan.YokinNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.YokinNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKozaBango() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.KozaBangoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.KozaBangoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KozaBango() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableT_ShzShinkokushoIppan.KozaBangoColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.KozaBangoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKozaBangoKbn() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.KozaBangoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.KozaBangoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KozaBangoKbn() As Boolean
            Get
                Try 
                    Return CType(NullReplace.NBool(Me(Me.tableT_ShzShinkokushoIppan.KozaBangoKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.KozaBangoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NYubinkyokuName() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.YubinkyokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.YubinkyokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YubinkyokuName() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableT_ShzShinkokushoIppan.YubinkyokuNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.YubinkyokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NYokinNo1() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.YokinNo1Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.YokinNo1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property YokinNo1() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableT_ShzShinkokushoIppan.YokinNo1Column.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.YokinNo1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NYokinNo2() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.YokinNo2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.YokinNo2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property YokinNo2() As String
            Get
                Try 
                    Return CType(NullReplace.NStr(Me(Me.tableT_ShzShinkokushoIppan.YokinNo2Column.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.YokinNo2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NRangaiUpper1() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoIppan.RangaiUpper1Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoIppan.RangaiUpper1Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
