' Holds a typed DataSet whose nested row class exposes each column of the
' T_Shz8perShinkokushoIppan table through a pair of properties. The N-prefixed property reads and
' writes the raw cell as Object, so DBNull passes through in both directions, and it is the route
' for emptying a cell. The unprefixed property returns the same cell as Decimal, Boolean or
' String: it first passes the value through the NullReplace helper, then applies a VB CType
' conversion. A failed cast in that typed getter is rethrown as StrongTypingException, with the
' cast exception kept inside. Both members of a pair address the cell by the ColumnName of the
' table's column object, so they always share one storage location, and the row keeps no state of
' its own beyond its DataRow cells.
Partial Public Class Shz8perShinkokushoIppanData
    Inherits Global.System.Data.DataSet

    Partial Public Class T_Shz8perShinkokushoIppanRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Reads the cell by the name of the table's IppanKingaku21Column and hands it to
        ''' NullReplace.NDec. The result then goes through VB's Object-to-Decimal conversion: a
        ''' boxed Decimal 1500 comes back as 1500, a Nothing result becomes 0, and a string such as
        ''' "12.5" is parsed to 12.5. The setter only accepts a Decimal, so putting DBNull into this
        ''' column has to go through the row indexer instead.
        ''' </summary>
        Public Property IppanKingaku21() As Decimal
            Get
                ' Only InvalidCastException is caught here. An OverflowException from a value
                ' outside Decimal's range, or an ArgumentException from the indexer, reaches the
                ' caller unchanged.
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku21Column.ColumnName)),Global.System.Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The message is fixed text saying the value is DBNull and cannot be
                    ' retrieved. It is raised for any failed cast, including a non-numeric string
                    ' such as "abc", so check the inner exception for the real cause.
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                ' Stores the boxed Decimal as given. Any conversion to the column's DataType, or a
                ' failure of that conversion, happens inside the DataRow and not here.
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku21Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw companion of IppanKingaku22. The getter returns whatever the cell holds, DBNull
        ''' included, with no NullReplace step, so callers can tell an empty cell from a stored zero
        ''' before using the typed getter.
        ''' </summary>
        Public Property NIppanKingaku22() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku22Column.ColumnName)
            End Get
            Set
                ' Assigning DBNull.Value here is the only way in this pair to empty the cell,
                ' because the typed setter is limited to Decimal.
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku22Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Shares its cell with NIppanKingaku22. A 0 read here does not prove the cell holds 0,
        ''' since CType also turns a Nothing result from NDec into 0.
        ''' </summary>
        Public Property IppanKingaku22() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku22Column.ColumnName)),Global.System.Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku22Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access for IppanKingaku23. The written value is not checked here, so a String or an
        ''' Integer goes straight to the DataRow, which converts it to the column's type or throws.
        ''' </summary>
        Public Property NIppanKingaku23() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku23Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku23Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed view of the IppanKingaku23 cell. Writing 800 here and then reading NIppanKingaku23
        ''' returns whatever the row stored for 800, because both properties resolve the same column
        ''' name.
        ''' </summary>
        Public Property IppanKingaku23() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku23Column.ColumnName)),Global.System.Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku23Column.ColumnName) = value
            End Set
        End Property

        Public Property NIppanKingaku24() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku24Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku24Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Example: a cell holding the Integer 2500 gives 2500 as a Decimal, because the Integer
        ''' widens without loss. A Double cell holding 0.1 gives 0.1 after the runtime's
        ''' Double-to-Decimal conversion.
        ''' </summary>
        Public Property IppanKingaku24() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku24Column.ColumnName)),Global.System.Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku24Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access for IppanKingaku25. A DBNull written here is later read by IppanKingaku25
        ''' through NDec first, not handed to CType directly.
        ''' </summary>
        Public Property NIppanKingaku25() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku25Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku25Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The catch turns the exception type into StrongTypingException for callers. Code that
        ''' wraps this getter in a handler for InvalidCastException will not catch the failure.
        ''' </summary>
        Public Property IppanKingaku25() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku25Column.ColumnName)),Global.System.Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku25Column.ColumnName) = value
            End Set
        End Property

        Public Property NIppanKingaku26() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku26Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku26Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Last of the IppanKingaku amount getters. Like the others, it returns a Decimal built
        ''' from NDec's result, so each call re-reads and re-converts the cell rather than caching a
        ''' value.
        ''' </summary>
        Public Property IppanKingaku26() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku26Column.ColumnName)),Global.System.Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.IppanKingaku26Column.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to the KappuKijunYuko flag cell. DBNull here means no flag was stored, a
        ''' state the Boolean getter cannot return as a value.
        ''' </summary>
        Public Property NKappuKijunYuko() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.KappuKijunYukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.KappuKijunYukoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' NBool's result goes through VB's Object-to-Boolean conversion. A Boolean comes back
        ''' unchanged, a number gives True when nonzero (1 or -1) and False for 0, and the strings
        ''' "True", "False" or "1" are parsed. Nothing gives False, while DBNull or a string such as
        ''' "Yes" raises the InvalidCastException wrapped below.
        ''' </summary>
        Public Property KappuKijunYuko() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoIppan.KappuKijunYukoColumn.ColumnName)),Global.System.Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.KappuKijunYukoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Yuko and Muko are two independent columns. Nothing in these accessors keeps one False
        ''' when the other is True, so both, or neither, may be set.
        ''' </summary>
        Public Property NKappuKijunMuko() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.KappuKijunMukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.KappuKijunMukoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Converts its own cell separately from KappuKijunYuko. Code that checks the pair has to
        ''' read both getters, and either read can throw on its own.
        ''' </summary>
        Public Property KappuKijunMuko() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoIppan.KappuKijunMukoColumn.ColumnName)),Global.System.Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.KappuKijunMukoColumn.ColumnName) = value
            End Set
        End Property

        Public Property NNobebaraiKijunYuko() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.NobebaraiKijunYukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.NobebaraiKijunYukoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The setter takes a Boolean, so the cell can only be written as True or False from here.
        ''' Use NNobebaraiKijunYuko to return it to DBNull.
        ''' </summary>
        Public Property NobebaraiKijunYuko() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoIppan.NobebaraiKijunYukoColumn.ColumnName)),Global.System.Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.NobebaraiKijunYukoColumn.ColumnName) = value
            End Set
        End Property

        Public Property NNobebaraiKijunMuko() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.NobebaraiKijunMukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.NobebaraiKijunMukoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads the Muko side of the Nobebarai pair. A stored 0 gives False and a stored 5 gives
        ''' True, since the conversion tests only for nonzero.
        ''' </summary>
        Public Property NobebaraiKijunMuko() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoIppan.NobebaraiKijunMukoColumn.ColumnName)),Global.System.Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.NobebaraiKijunMukoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access for KojiShinkoKijunYuko. Reading this before the typed getter avoids the
        ''' StrongTypingException when the cell may be empty.
        ''' </summary>
        Public Property NKojiShinkoKijunYuko() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.KojiShinkoKijunYukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.KojiShinkoKijunYukoColumn.ColumnName) = value
            End Set
        End Property

        Public Property KojiShinkoKijunYuko() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoIppan.KojiShinkoKijunYukoColumn.ColumnName)),Global.System.Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.KojiShinkoKijunYukoColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKojiShinkoKijunMuko() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.KojiShinkoKijunMukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.KojiShinkoKijunMukoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Same conversion path as KojiShinkoKijunYuko, applied to a separate column. Setting one
        ''' flag of the pair never changes the other.
        ''' </summary>
        Public Property KojiShinkoKijunMuko() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoIppan.KojiShinkoKijunMukoColumn.ColumnName)),Global.System.Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.KojiShinkoKijunMukoColumn.ColumnName) = value
            End Set
        End Property

        Public Property NGenkinShugiYuko() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.GenkinShugiYukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.GenkinShugiYukoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' GenkinShugiYuko is read through NBool and CType like the other flags. A Nothing result
        ''' yields False, which cannot be told apart from a stored False without the N property.
        ''' </summary>
        Public Property GenkinShugiYuko() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoIppan.GenkinShugiYukoColumn.ColumnName)),Global.System.Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.GenkinShugiYukoColumn.ColumnName) = value
            End Set
        End Property

        Public Property NGenkinShugiMuko() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.GenkinShugiMukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.GenkinShugiMukoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Writing True here leaves GenkinShugiYuko untouched. Any rule that the two should differ
        ''' must be kept by the caller.
        ''' </summary>
        Public Property GenkinShugiMuko() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoIppan.GenkinShugiMukoColumn.ColumnName)),Global.System.Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.GenkinShugiMukoColumn.ColumnName) = value
            End Set
        End Property

        Public Property NTokureiYuko() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.TokureiYukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.TokureiYukoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' TokureiYuko follows the flag pattern. The setter's Boolean is boxed and stored, and the
        ''' getter converts it back, so True round-trips as True.
        ''' </summary>
        Public Property TokureiYuko() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoIppan.TokureiYukoColumn.ColumnName)),Global.System.Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.TokureiYukoColumn.ColumnName) = value
            End Set
        End Property

        Public Property NTokureiMuko() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.TokureiMukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.TokureiMukoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Last of the Yuko/Muko flag pairs. It throws StrongTypingException under the same
        ''' conditions as the others.
        ''' </summary>
        Public Property TokureiMuko() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoIppan.TokureiMukoColumn.ColumnName)),Global.System.Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.TokureiMukoColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to KoujoZeigakuCalc, the one String column besides KazeiHyojunBlankKbn.
        ''' DBNull here is distinct from an empty string.
        ''' </summary>
        Public Property NKoujoZeigakuCalc() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.KoujoZeigakuCalcColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.KoujoZeigakuCalcColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' CType to String keeps a Nothing result from NStr as Nothing, not as an empty string, so
        ''' compare with String.IsNullOrEmpty. A Boolean result would become "True" or "False", and
        ''' a number becomes its text form.
        ''' </summary>
        Public Property KoujoZeigakuCalc() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perShinkokushoIppan.KoujoZeigakuCalcColumn.ColumnName)),Global.System.String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.KoujoZeigakuCalcColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKijunkikanKazeiuriage() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.KijunkikanKazeiuriageColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.KijunkikanKazeiuriageColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal read of KijunkikanKazeiuriage. A cell holding 12000000 returns 12000000
        ''' unchanged, because Decimal holds it exactly.
        ''' </summary>
        Public Property KijunkikanKazeiuriage() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoIppan.KijunkikanKazeiuriageColumn.ColumnName)),Global.System.Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.KijunkikanKazeiuriageColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKazeiHyojun3PKingaku() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.KazeiHyojun3PKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.KazeiHyojun3PKingakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' KazeiHyojun3PKingaku goes through the same NDec and CType path as the IppanKingaku
        ''' amounts. It is paired with the Boolean KazeiHyojun3PKingakuKbn column, and nothing here
        ''' links the two.
        ''' </summary>
        Public Property KazeiHyojun3PKingaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoIppan.KazeiHyojun3PKingakuColumn.ColumnName)),Global.System.Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.KazeiHyojun3PKingakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKazeiHyojun3PKingakuKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.KazeiHyojun3PKingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.KazeiHyojun3PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Despite the Kbn name, this value is read as Boolean. A stored number such as 2 reads as
        ''' True, the same as 1, so only zero versus nonzero survives this getter.
        ''' </summary>
        Public Property KazeiHyojun3PKingakuKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoIppan.KazeiHyojun3PKingakuKbnColumn.ColumnName)),Global.System.Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.KazeiHyojun3PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKazeiHyojun4PKingaku() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.KazeiHyojun4PKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.KazeiHyojun4PKingakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The amount for the 4P column is read independently of its Kbn flag. A True flag with an
        ''' empty amount cell makes this getter throw or return NDec's mapped value while the flag
        ''' reads True.
        ''' </summary>
        Public Property KazeiHyojun4PKingaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoIppan.KazeiHyojun4PKingakuColumn.ColumnName)),Global.System.Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.KazeiHyojun4PKingakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKazeiHyojun4PKingakuKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.KazeiHyojun4PKingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.KazeiHyojun4PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean like the 3P and 6_3P Kbn columns. Writing False stores False, not DBNull.
        ''' </summary>
        Public Property KazeiHyojun4PKingakuKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoIppan.KazeiHyojun4PKingakuKbnColumn.ColumnName)),Global.System.Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.KazeiHyojun4PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKazeiHyojun6_3PKingaku() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.KazeiHyojun6_3PKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.KazeiHyojun6_3PKingakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' KazeiHyojun6_3PKingaku is the third of the rate-labelled amount columns, and its getter
        ''' and setter have the same conversion and exception rules.
        ''' </summary>
        Public Property KazeiHyojun6_3PKingaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoIppan.KazeiHyojun6_3PKingakuColumn.ColumnName)),Global.System.Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.KazeiHyojun6_3PKingakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKazeiHyojun6_3PKingakuKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.KazeiHyojun6_3PKingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.KazeiHyojun6_3PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The 6_3P flag is read as Boolean. The blank-rate Kbn column below is typed as String
        ''' instead, so the two cannot be compared directly.
        ''' </summary>
        Public Property KazeiHyojun6_3PKingakuKbn() As Boolean
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoIppan.KazeiHyojun6_3PKingakuKbnColumn.ColumnName)),Global.System.Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.KazeiHyojun6_3PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKazeiHyojunBlankKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.KazeiHyojunBlankKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.KazeiHyojunBlankKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Unlike the 3P, 4P and 6_3P Kbn flags, this column is typed as String. A stored "1" comes
        ''' back as the text "1", so compare against text rather than True.
        ''' </summary>
        Public Property KazeiHyojunBlankKbn() As String
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perShinkokushoIppan.KazeiHyojunBlankKbnColumn.ColumnName)),Global.System.String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.KazeiHyojunBlankKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKazeiHyojunBlankKingaku() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.KazeiHyojunBlankKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.KazeiHyojunBlankKingakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal amount for the blank-rate row. It is independent of KazeiHyojunBlankKbn, and
        ''' both may be set, empty or mixed.
        ''' </summary>
        Public Property KazeiHyojunBlankKingaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoIppan.KazeiHyojunBlankKingakuColumn.ColumnName)),Global.System.Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.KazeiHyojunBlankKingakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw access for Shohizei3PKingaku. Use it to store DBNull or to check for an empty cell
        ''' before calling the typed getter.
        ''' </summary>
        Public Property NShohizei3PKingaku() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoIppan.Shohizei3PKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.Shohizei3PKingakuColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Same conversion path as the other amounts. The setter stores the given Decimal without
        ''' rounding, so 123.456 keeps all its digits unless the column's DataType changes it.
        ''' </summary>
        Public Property Shohizei3PKingaku() As Decimal
            Get
                Try 
                    Return CType(Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoIppan.Shohizei3PKingakuColumn.ColumnName)),Global.System.Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoIppan.Shohizei3PKingakuColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
