' Gives read and write access to one row of the T_Shz8perShinkokushoKani table inside the
' Shz8perShinkokushoKaniData DataSet. Properties mostly come in pairs over one shared cell. The
' N-prefixed one reads and writes the raw Object, DBNull included. The unprefixed one converts the
' cell through a NullReplace helper or CType, and rewraps an InvalidCastException as
' StrongTypingException. Further columns are reached only through IsXxxNull and SetXxxNull, which
' test for and store DBNull. Every member finds its column by name through the
' tableT_Shz8perShinkokushoKani field, so that field must be set before any member is used, or the
' access fails with NullReferenceException.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attributes

Partial Public Class Shz8perShinkokushoKaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz8perShinkokushoKaniRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The getter reads the cell by name and returns whatever NullReplace.NDec makes of it, so
        ''' what a DBNull amount comes back as is decided by NDec, not here. Callers that must tell
        ''' a missing amount from a real one should check the raw cell through IsNull or the row
        ''' indexer first.
        ''' </summary>
        Public Property ChihoShohizei4PKingaku() As Decimal
            Get
                Try 
                    ' The name is read from the column object on every call, so a renamed column
                    ' is followed automatically. A name the row's table does not contain makes the
                    ' DataRow indexer throw ArgumentException, which passes straight through this
                    ' Catch.
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoKani.ChihoShohizei4PKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is converted. The StrongTypingException message
                    ' states that the value is DBNull and cannot be read, and the caught exception
                    ' is kept as InnerException so the real cause stays visible.
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                ' No conversion happens in this code. The DataRow indexer coerces the Decimal to
                ' the column's DataType and raises the table's column-change events, and it throws
                ' if the row has been deleted or the value does not fit the column.
                Me(Me.tableT_Shz8perShinkokushoKani.ChihoShohizei4PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The N-prefixed properties do no conversion and no exception wrapping: a null cell reads
        ''' back as DBNull.Value, so they are the way to see whether a value is present and to write
        ''' DBNull directly. Example: after ChihoShohizei4PKingakuKbn = True, this getter returns a
        ''' boxed True. After Convert.DBNull is assigned here, it returns DBNull.Value, and the
        ''' Boolean twin hands that value to NBool.
        ''' </summary>
        Public Property NChihoShohizei4PKingakuKbn() As Object
            Get
                ' Returns the cell as stored, with no cast, so it never raises
                ' StrongTypingException; only a bad column name can still make the indexer fail.
                Return Me(Me.tableT_Shz8perShinkokushoKani.ChihoShohizei4PKingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.ChihoShohizei4PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads the same cell as NChihoShohizei4PKingakuKbn, so a write through either property is
        ''' seen by the other.
        ''' </summary>
        Public Property ChihoShohizei4PKingakuKbn() As Boolean
            Get
                Try 
                    ' NBool receives the raw cell, including DBNull.Value when the flag has never
                    ' been set, and its return value is what callers see; an InvalidCastException
                    ' from it is what the Catch below turns into StrongTypingException.
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoKani.ChihoShohizei4PKingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                ' A Boolean setter can only store True or False, so clearing the flag back to
                ' DBNull has to go through the N-prefixed twin.
                Me(Me.tableT_Shz8perShinkokushoKani.ChihoShohizei4PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NChihoShohizei6_3PKingaku() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.ChihoShohizei6_3PKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.ChihoShohizei6_3PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of the cell behind NChihoShohizei6_3PKingaku, built like
        ''' ChihoShohizei4PKingaku: NDec converts on read, InvalidCastException becomes
        ''' StrongTypingException, and the setter leaves coercion to the DataRow.
        ''' </summary>
        Public Property ChihoShohizei6_3PKingaku() As Decimal
            Get
                Try 
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perShinkokushoKani.ChihoShohizei6_3PKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.ChihoShohizei6_3PKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NChihoShohizei6_3PKingakuKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.ChihoShohizei6_3PKingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.ChihoShohizei6_3PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This flag is a cell of its own, apart from the 6_3P amount; writing the amount through
        ''' either of its properties leaves this flag as it was.
        ''' </summary>
        Public Property ChihoShohizei6_3PKingakuKbn() As Boolean
            Get
                Try 
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoKani.ChihoShohizei6_3PKingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.ChihoShohizei6_3PKingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NBankName() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.BankNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.BankNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text getters such as this one read through NullReplace.NStr, so the string returned for
        ''' a DBNull cell is whatever NStr produces; use NBankName when an absent value must be told
        ''' apart from an empty one.
        ''' </summary>
        Public Property BankName() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perShinkokushoKani.BankNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                ' If the column has a MaxLength set, a longer string makes the DataRow throw
                ' ArgumentException rather than truncate it.
                Me(Me.tableT_Shz8perShinkokushoKani.BankNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NBankKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.BankKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.BankKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BankKbn is typed String and read through NStr, unlike Boolean flags such as
        ''' ChihoShohizei4PKingakuKbn and ShitenNameKbn, so its value is compared as text; ShitenKbn
        ''' follows the same String rule.
        ''' </summary>
        Public Property BankKbn() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perShinkokushoKani.BankKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.BankKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NShitenName() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.ShitenNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.ShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShitenName() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perShinkokushoKani.ShitenNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.ShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NShitenNameKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.ShitenNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.ShitenNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ShitenNameKbn is Boolean and read through NBool, while ShitenKbn below is a separate
        ''' String cell; the two share no storage, so setting one leaves the other unchanged.
        ''' </summary>
        Public Property ShitenNameKbn() As Boolean
            Get
                Try 
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoKani.ShitenNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.ShitenNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NShitenKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.ShitenKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.ShitenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShitenKbn() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perShinkokushoKani.ShitenKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.ShitenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NYokinName() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.YokinNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.YokinNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YokinName() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perShinkokushoKani.YokinNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.YokinNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKozaBango() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KozaBangoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KozaBangoColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KozaBango is exposed as String, not as a number, so no numeric check or arithmetic
        ''' happens here; the setter hands the string to the DataRow, and any length or format rule
        ''' belongs to the column.
        ''' </summary>
        Public Property KozaBango() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perShinkokushoKani.KozaBangoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KozaBangoColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Comparing this raw value with DBNull.Value is the direct way to test whether the
        ''' KozaBangoKbn flag is unset, because KozaBangoKbn itself always yields a Boolean or
        ''' throws.
        ''' </summary>
        Public Property NKozaBangoKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.KozaBangoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KozaBangoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KozaBangoKbn() As Boolean
            Get
                Try 
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perShinkokushoKani.KozaBangoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.KozaBangoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NYubinkyokuName() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.YubinkyokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.YubinkyokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YubinkyokuName() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perShinkokushoKani.YubinkyokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.YubinkyokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' YokinNo1 and YokinNo2 are two independent cells, each with its own raw and String
        ''' accessors; a null in one says nothing about the other, so callers that treat them as one
        ''' value must check both.
        ''' </summary>
        Public Property NYokinNo1() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.YokinNo1Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.YokinNo1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property YokinNo1() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perShinkokushoKani.YokinNo1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.YokinNo1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NYokinNo2() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.YokinNo2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.YokinNo2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property YokinNo2() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perShinkokushoKani.YokinNo2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.YokinNo2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The four Rangai cells, Upper1, Upper2, Lower1 and Lower2, are separate text columns with
        ''' matching accessor pairs; nothing here joins or orders them, so any combination of them
        ''' is left to the caller.
        ''' </summary>
        Public Property NRangaiUpper1() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.RangaiUpper1Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.RangaiUpper1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RangaiUpper1() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perShinkokushoKani.RangaiUpper1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.RangaiUpper1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NRangaiUpper2() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.RangaiUpper2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.RangaiUpper2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RangaiUpper2() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perShinkokushoKani.RangaiUpper2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.RangaiUpper2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NRangaiLower1() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.RangaiLower1Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.RangaiLower1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RangaiLower1() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perShinkokushoKani.RangaiLower1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.RangaiLower1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NRangaiLower2() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.RangaiLower2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.RangaiLower2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RangaiLower2() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perShinkokushoKani.RangaiLower2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.RangaiLower2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns DBNull.Value rather than throwing when the cell holds DBNull, which makes it the
        ''' form to test before reading RowVersion.
        ''' </summary>
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the NullReplace getters, RowVersion casts the cell with CType to Byte(). CType of
        ''' DBNull.Value to an array fails with InvalidCastException, so a null RowVersion always
        ''' ends in StrongTypingException.
        ''' </summary>
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableT_Shz8perShinkokushoKani.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read through NStr, unlike its neighbours RowVersion and LastUpdateTime, so a DBNull cell
        ''' here does not take the CType path that throws.
        ''' </summary>
        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perShinkokushoKani.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Test this against DBNull.Value before reading LastUpdateTime, because that getter has no
        ''' null substitute.
        ''' </summary>
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_Shz8perShinkokushoKani.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perShinkokushoKani.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The cell is cast with CType to Date instead of passing through a NullReplace helper. A
        ''' DBNull cell therefore raises InvalidCastException, which the Catch rewraps as
        ''' StrongTypingException.
        ''' </summary>
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_Shz8perShinkokushoKani.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値は DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                ' The setter takes a Date, so DBNull cannot be written through it; use
                ' NLastUpdateTime for that.
                Me(Me.tableT_Shz8perShinkokushoKani.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNull by column name returns True only when the cell holds DBNull, so an empty string
        ''' or a zero stored in ShinkokushoSofuKbn counts as not null.
        ''' </summary>
        Public Function IsShinkokushoSofuKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.ShinkokushoSofuKbnColumn.ColumnName)
        End Function
        
        Public Sub SetShinkokushoSofuKbnNull()
            ' Convert.DBNull is DBNull.Value, so after this call IsShinkokushoSofuKbnNull returns
            ' True, and a raw read of the cell through the row indexer returns DBNull.Value.
            Me(Me.tableT_Shz8perShinkokushoKani.ShinkokushoSofuKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Each of the Is and Set pairs below tests or clears exactly one cell, so clearing Shokan
        ''' leaves Yohi and every later column untouched.
        ''' </summary>
        Public Function IsShokanNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.ShokanColumn.ColumnName)
        End Function
        
        Public Sub SetShokanNull()
            Me(Me.tableT_Shz8perShinkokushoKani.ShokanColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsYohiNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.YohiColumn.ColumnName)
        End Function
        
        Public Sub SetYohiNull()
            Me(Me.tableT_Shz8perShinkokushoKani.YohiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZeimuShochoNameNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.ZeimuShochoNameColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' ZeimuShochoName and ZeimuShochoNameKbn are separate cells. This method clears only the
        ''' name, so a flag set earlier keeps its value until SetZeimuShochoNameKbnNull is called
        ''' too.
        ''' </summary>
        Public Sub SetZeimuShochoNameNull()
            Me(Me.tableT_Shz8perShinkokushoKani.ZeimuShochoNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZeimuShochoNameKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.ZeimuShochoNameKbnColumn.ColumnName)
        End Function
        
        Public Sub SetZeimuShochoNameKbnNull()
            Me(Me.tableT_Shz8perShinkokushoKani.ZeimuShochoNameKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The NozeichiAddress group is four cells: InyoMotoKbn, Address1, Address2 and AddressKbn.
        ''' No method here clears them together, so clearing the whole address means calling each
        ''' SetXxxNull in turn.
        ''' </summary>
        Public Function IsNozeichiAddressInyoMotoKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.NozeichiAddressInyoMotoKbnColumn.ColumnName)
        End Function
        
        Public Sub SetNozeichiAddressInyoMotoKbnNull()
            Me(Me.tableT_Shz8perShinkokushoKani.NozeichiAddressInyoMotoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Address1 and Address2 are tested separately; checking only IsNozeichiAddress1Null misses
        ''' a value held in Address2 alone.
        ''' </summary>
        Public Function IsNozeichiAddress1Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.NozeichiAddress1Column.ColumnName)
        End Function
        
        Public Sub SetNozeichiAddress1Null()
            Me(Me.tableT_Shz8perShinkokushoKani.NozeichiAddress1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNozeichiAddress2Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.NozeichiAddress2Column.ColumnName)
        End Function
        
        Public Sub SetNozeichiAddress2Null()
            Me(Me.tableT_Shz8perShinkokushoKani.NozeichiAddress2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNozeichiAddressKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.NozeichiAddressKbnColumn.ColumnName)
        End Function
        
        Public Sub SetNozeichiAddressKbnNull()
            Me(Me.tableT_Shz8perShinkokushoKani.NozeichiAddressKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' NozeichiTel and NozeichiTelKbn pair a value with a flag in its own cell, and each Is
        ''' method reports on its own cell only.
        ''' </summary>
        Public Function IsNozeichiTelNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.NozeichiTelColumn.ColumnName)
        End Function
        
        Public Sub SetNozeichiTelNull()
            Me(Me.tableT_Shz8perShinkokushoKani.NozeichiTelColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsNozeichiTelKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.NozeichiTelKbnColumn.ColumnName)
        End Function
        
        Public Sub SetNozeichiTelKbnNull()
            Me(Me.tableT_Shz8perShinkokushoKani.NozeichiTelKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Yago and YagoFurigana are independent cells, so IsYagoNull returning False says nothing
        ''' about whether the furigana cell holds a value, and the reverse holds as well.
        ''' </summary>
        Public Function IsYagoFuriganaNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.YagoFuriganaColumn.ColumnName)
        End Function
        
        Public Sub SetYagoFuriganaNull()
            Me(Me.tableT_Shz8perShinkokushoKani.YagoFuriganaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsYagoFuriganaKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.YagoFuriganaKbnColumn.ColumnName)
        End Function
        
        Public Sub SetYagoFuriganaKbnNull()
            Me(Me.tableT_Shz8perShinkokushoKani.YagoFuriganaKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsYagoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.YagoColumn.ColumnName)
        End Function
        
        Public Sub SetYagoNull()
            Me(Me.tableT_Shz8perShinkokushoKani.YagoColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsYagoKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.YagoKbnColumn.ColumnName)
        End Function
        
        Public Sub SetYagoKbnNull()
            Me(Me.tableT_Shz8perShinkokushoKani.YagoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DaihyoshaFurigana, DaihyoshaFuriganaKbn and DaihyoshaName are three separate cells, each
        ''' tested or cleared on its own.
        ''' </summary>
        Public Function IsDaihyoshaFuriganaNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.DaihyoshaFuriganaColumn.ColumnName)
        End Function
        
        Public Sub SetDaihyoshaFuriganaNull()
            Me(Me.tableT_Shz8perShinkokushoKani.DaihyoshaFuriganaColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDaihyoshaFuriganaKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.DaihyoshaFuriganaKbnColumn.ColumnName)
        End Function
        
        Public Sub SetDaihyoshaFuriganaKbnNull()
            Me(Me.tableT_Shz8perShinkokushoKani.DaihyoshaFuriganaKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsDaihyoshaNameNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz8perShinkokushoKani.DaihyoshaNameColumn.ColumnName)
        End Function
        
        ''' <summary>
        ''' Writes DBNull only to the DaihyoshaName cell; the furigana and its flag keep whatever
        ''' they held.
        ''' </summary>
        Public Sub SetDaihyoshaNameNull()
            Me(Me.tableT_Shz8perShinkokushoKani.DaihyoshaNameColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
