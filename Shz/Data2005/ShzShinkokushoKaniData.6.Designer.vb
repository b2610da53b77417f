Partial Public Class ShzShinkokushoKaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzShinkokushoKaniRow
        Inherits Global.System.Data.DataRow
        
        Public Property TokureitekiyoMuko() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzShinkokushoKani.TokureitekiyoMukoColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.TokureitekiyoMukoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKazeiHyojun4PKingaku() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KazeiHyojun4PKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KazeiHyojun4PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiHyojun4PKingaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoKani.KazeiHyojun4PKingakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KazeiHyojun4PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKazeiHyojun3PKingaku() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KazeiHyojun3PKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KazeiHyojun3PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiHyojun3PKingaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoKani.KazeiHyojun3PKingakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KazeiHyojun3PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKazeiHyojunBlankName() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KazeiHyojunBlankNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KazeiHyojunBlankNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiHyojunBlankName() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzShinkokushoKani.KazeiHyojunBlankNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KazeiHyojunBlankNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKazeiHyojunBlankKingaku() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KazeiHyojunBlankKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KazeiHyojunBlankKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiHyojunBlankKingaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoKani.KazeiHyojunBlankKingakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KazeiHyojunBlankKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NShohizei4PKingaku() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.Shohizei4PKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.Shohizei4PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei4PKingaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoKani.Shohizei4PKingakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.Shohizei4PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NShohizei3PKingaku() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.Shohizei3PKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.Shohizei3PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei3PKingaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoKani.Shohizei3PKingakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.Shohizei3PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NShohizeiBlankName() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.ShohizeiBlankNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.ShohizeiBlankNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeiBlankName() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzShinkokushoKani.ShohizeiBlankNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.ShohizeiBlankNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NShohizeiBlankKingaku() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.ShohizeiBlankKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.ShohizeiBlankKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeiBlankKingaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzShinkokushoKani.ShohizeiBlankKingakuColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.ShohizeiBlankKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NBankName() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.BankNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.BankNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BankName() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzShinkokushoKani.BankNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.BankNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NBankKbn() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.BankKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.BankKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BankKbn() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzShinkokushoKani.BankKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.BankKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NShitenName() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.ShitenNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.ShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShitenName() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzShinkokushoKani.ShitenNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.ShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NShitenNameKbn() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.ShitenNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.ShitenNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShitenNameKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzShinkokushoKani.ShitenNameKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.ShitenNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NShitenKbn() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.ShitenKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.ShitenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShitenKbn() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzShinkokushoKani.ShitenKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.ShitenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NYokinName() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.YokinNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.YokinNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YokinName() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzShinkokushoKani.YokinNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.YokinNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKozaBango() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KozaBangoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KozaBangoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KozaBango() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzShinkokushoKani.KozaBangoColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KozaBangoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKozaBangoKbn() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.KozaBangoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KozaBangoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KozaBangoKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzShinkokushoKani.KozaBangoKbnColumn.ColumnName)),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.KozaBangoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NYubinkyokuName() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.YubinkyokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.YubinkyokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YubinkyokuName() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzShinkokushoKani.YubinkyokuNameColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.YubinkyokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NYokinNo1() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.YokinNo1Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.YokinNo1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property YokinNo1() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzShinkokushoKani.YokinNo1Column.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.YokinNo1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NYokinNo2() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.YokinNo2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.YokinNo2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property YokinNo2() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzShinkokushoKani.YokinNo2Column.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.YokinNo2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NRangaiUpper1() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.RangaiUpper1Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.RangaiUpper1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RangaiUpper1() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzShinkokushoKani.RangaiUpper1Column.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.RangaiUpper1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NRangaiUpper2() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.RangaiUpper2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.RangaiUpper2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RangaiUpper2() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzShinkokushoKani.RangaiUpper2Column.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.RangaiUpper2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NRangaiLower1() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.RangaiLower1Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.RangaiLower1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RangaiLower1() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzShinkokushoKani.RangaiLower1Column.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.RangaiLower1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NRangaiLower2() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.RangaiLower2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.RangaiLower2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RangaiLower2() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzShinkokushoKani.RangaiLower2Column.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.RangaiLower2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableT_ShzShinkokushoKani.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzShinkokushoKani.LastUpdateUserIDColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_ShzShinkokushoKani.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_ShzShinkokushoKani.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzShinkokushoKani.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Function IsShinkokushoSofuKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.ShinkokushoSofuKbnColumn.ColumnName)
        End Function
        
        Public Sub SetShinkokushoSofuKbnNull()
            Me(Me.tableT_ShzShinkokushoKani.ShinkokushoSofuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsShokanNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.ShokanColumn.ColumnName)
        End Function
        
        Public Sub SetShokanNull()
            Me(Me.tableT_ShzShinkokushoKani.ShokanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsYohiNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.YohiColumn.ColumnName)
        End Function
        
        Public Sub SetYohiNull()
            Me(Me.tableT_ShzShinkokushoKani.YohiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZeimuShochoNameNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.ZeimuShochoNameColumn.ColumnName)
        End Function
        
        Public Sub SetZeimuShochoNameNull()
            Me(Me.tableT_ShzShinkokushoKani.ZeimuShochoNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZeimuShochoNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.ZeimuShochoNameKbnColumn.ColumnName)
        End Function
        
        Public Sub SetZeimuShochoNameKbnNull()
            Me(Me.tableT_ShzShinkokushoKani.ZeimuShochoNameKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNozeichiAddressInyoMotoKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShinkokushoKani.NozeichiAddressInyoMotoKbnColumn.ColumnName)
        End Function
        
        Public Sub SetNozeichiAddressInyoMotoKbnNull()
            Me(Me.tableT_ShzShinkokushoKani.NozeichiAddressInyoMotoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
