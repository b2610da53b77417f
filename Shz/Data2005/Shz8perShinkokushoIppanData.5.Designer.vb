Option Strict Off
Option Explicit On

Partial Public Class Shz8perShinkokushoIppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz8perShinkokushoIppanRow
        Inherits Global.System.Data.DataRow
        
        Public Property NShohizei3PKingakuKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.Shohizei3PKingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.Shohizei3PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei3PKingakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoIppan.Shohizei3PKingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.Shohizei3PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NShohizei4PKingaku() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.Shohizei4PKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.Shohizei4PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei4PKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoIppan.Shohizei4PKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.Shohizei4PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NShohizei4PKingakuKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.Shohizei4PKingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.Shohizei4PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei4PKingakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoIppan.Shohizei4PKingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.Shohizei4PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NShohizei6_3PKingaku() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.Shohizei6_3PKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.Shohizei6_3PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei6_3PKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoIppan.Shohizei6_3PKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.Shohizei6_3PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NShohizei6_3PKingakuKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.Shohizei6_3PKingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.Shohizei6_3PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei6_3PKingakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoIppan.Shohizei6_3PKingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.Shohizei6_3PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NShohizeiBlankKingaku() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.ShohizeiBlankKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.ShohizeiBlankKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeiBlankKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoIppan.ShohizeiBlankKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.ShohizeiBlankKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NChihoShohizei4PKingaku() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.ChihoShohizei4PKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.ChihoShohizei4PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoShohizei4PKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoIppan.ChihoShohizei4PKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.ChihoShohizei4PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NChihoShohizei4PKingakuKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.ChihoShohizei4PKingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.ChihoShohizei4PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoShohizei4PKingakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoIppan.ChihoShohizei4PKingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.ChihoShohizei4PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NChihoShohizei6_3PKingaku() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.ChihoShohizei6_3PKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.ChihoShohizei6_3PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoShohizei6_3PKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoIppan.ChihoShohizei6_3PKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.ChihoShohizei6_3PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NChihoShohizei6_3PKingakuKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.ChihoShohizei6_3PKingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.ChihoShohizei6_3PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoShohizei6_3PKingakuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoIppan.ChihoShohizei6_3PKingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.ChihoShohizei6_3PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NChihoShohizeiBlankKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.ChihoShohizeiBlankKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.ChihoShohizeiBlankKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoShohizeiBlankKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perShinkokushoIppan.ChihoShohizeiBlankKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.ChihoShohizeiBlankKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NChihoShohizeiBlankKingaku() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.ChihoShohizeiBlankKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.ChihoShohizeiBlankKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ChihoShohizeiBlankKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoIppan.ChihoShohizeiBlankKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.ChihoShohizeiBlankKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NBankName() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.BankNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.BankNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BankName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perShinkokushoIppan.BankNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.BankNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NBankKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.BankKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.BankKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BankKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perShinkokushoIppan.BankKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.BankKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NShitenName() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.ShitenNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.ShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShitenName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perShinkokushoIppan.ShitenNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.ShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NShitenNameKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.ShitenNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.ShitenNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShitenNameKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoIppan.ShitenNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.ShitenNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NShitenKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.ShitenKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.ShitenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShitenKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perShinkokushoIppan.ShitenKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.ShitenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NYokinName() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.YokinNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.YokinNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YokinName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perShinkokushoIppan.YokinNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.YokinNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKozaBango() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.KozaBangoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.KozaBangoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KozaBango() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perShinkokushoIppan.KozaBangoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.KozaBangoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKozaBangoKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.KozaBangoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.KozaBangoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KozaBangoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoIppan.KozaBangoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.KozaBangoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NYubinkyokuName() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.YubinkyokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.YubinkyokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YubinkyokuName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perShinkokushoIppan.YubinkyokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.YubinkyokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NYokinNo1() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.YokinNo1Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.YokinNo1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property YokinNo1() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perShinkokushoIppan.YokinNo1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.YokinNo1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NYokinNo2() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.YokinNo2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.YokinNo2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property YokinNo2() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perShinkokushoIppan.YokinNo2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.YokinNo2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NRangaiUpper1() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.RangaiUpper1Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.RangaiUpper1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RangaiUpper1() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perShinkokushoIppan.RangaiUpper1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.RangaiUpper1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NRangaiUpper2() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.RangaiUpper2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.RangaiUpper2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RangaiUpper2() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perShinkokushoIppan.RangaiUpper2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.RangaiUpper2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NRangaiLower1() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.RangaiLower1Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.RangaiLower1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RangaiLower1() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perShinkokushoIppan.RangaiLower1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.RangaiLower1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NRangaiLower2() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.RangaiLower2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.RangaiLower2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RangaiLower2() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perShinkokushoIppan.RangaiLower2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.RangaiLower2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
