' Holds the fields of one table row: numbered sale amounts and rates with their flag columns, two
' special-case switches, and bank, branch, deposit and account text fields. Most columns can be
' reached two ways. An N-prefixed Object property reads and writes the raw cell, DBNull.Value
' included. A typed property passes the cell through the framework's NullReplace helpers (NDec,
' NBool, NStr) on read and stores the typed value on write. Both forms find the column by
' ColumnName through the row's table field, so they share one cell, and a write through either is
' seen at once by the other. A typed read whose conversion throws InvalidCastException is rethrown
' as StrongTypingException naming the table and the column.
Partial Public Class Shz10PerShinkokushoKaniData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz10PerShinkokushoKaniRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Decimal view of the KazeiUriage4Kingaku cell. Unlike the N-prefixed accessors it carries
        ''' no DebuggerNonUserCode attribute, so a debugger with Just My Code stops inside this
        ''' getter and setter.
        ''' </summary>
        Public Property KazeiUriage4Kingaku() As Decimal
            Get
                ' The Try wraps only the read and conversion. An InvalidCastException becomes a
                ' StrongTypingException, but other exceptions pass through unchanged, such as the
                ' ArgumentException the DataRow indexer raises for an unknown column name.
                Try 
                    ' The cell is fetched by the column's name rather than by its DataColumn
                    ' object, so the name is resolved in the row's table on every access. The raw
                    ' Object, which may be DBNull.Value, goes to NDec, and NDec's result is
                    ' returned unchanged as the Decimal.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage4KingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException is passed as the inner exception, so its
                    ' stack and message survive. The message text names table
                    ' T_Shz10PerShinkokushoKani and column KazeiUriage4Kingaku, which lets a
                    ' failure be traced to this field.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KazeiUriage4Kingaku' の値は DBNull" & _ 
                            " です。", e)
                End Try
            End Get
            Set
                ' The Decimal is boxed and stored through the indexer, and the column's DataType
                ' decides whether it is accepted. A Decimal can never be DBNull, so this setter
                ' cannot empty the cell; that needs DBNull.Value written through the indexer.
                Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage4KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' These attributes mark the accessor as designer-generated code that debuggers step over,
        ''' in contrast to the typed accessor below it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage4KingakuKbn() As Object
            Get
                ' Returns the cell with no conversion, so an empty cell comes back as
                ' DBNull.Value. Testing this against DBNull.Value is the one way to tell an empty
                ' KazeiUriage4KingakuKbn from a stored value, because the typed property only
                ' shows what NBool produces.
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage4KingakuKbnColumn.ColumnName)
            End Get
            Set
                ' Any Object is accepted here, including DBNull.Value to empty the cell. Nothing
                ' is checked at this point; a value the column's DataType cannot take fails inside
                ' the DataRow indexer with an ArgumentException.
                Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage4KingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of the same cell that NKazeiUriage4KingakuKbn exposes raw. Reads depend
        ''' entirely on NBool's handling of the stored value.
        ''' </summary>
        Public Property KazeiUriage4KingakuKbn() As Boolean
            Get
                Try 
                    ' The raw cell goes straight to NBool. Whatever NBool returns for DBNull.Value
                    ' is what callers receive, so this getter alone cannot show whether the flag
                    ' was ever set.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage4KingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message literal is split across two lines with & _ and joined into one
                    ' string at compile time, so where the break falls has no effect on the text.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KazeiUriage4KingakuKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                ' Storing True or False boxes the Boolean. Like every write through the DataRow
                ' indexer, it raises the table's ColumnChanging and ColumnChanged events, and a
                ' row already in the table in the Unchanged state becomes Modified.
                Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage4KingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw accessor for the KazeiUriage4Rate column, paired with the Decimal property that
        ''' follows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage4Rate() As Object
            Get
                ' Example: after NKazeiUriage4Rate is set to DBNull.Value, this getter returns
                ' DBNull.Value itself, while KazeiUriage4Rate returns only what NDec makes of it.
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage4RateColumn.ColumnName)
            End Get
            Set
                ' Assigning DBNull.Value here is how the rate cell is emptied, because the Decimal
                ' setter always stores a number.
                Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage4RateColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of KazeiUriage4Rate. No rounding, scaling or range check is applied in this
        ''' class, so the value is exactly what NDec returns and what the caller last stored.
        ''' </summary>
        Public Property KazeiUriage4Rate() As Decimal
            Get
                Try 
                    ' NDec alone turns the raw rate cell into a Decimal. A cell whose content NDec
                    ' cannot convert surfaces as the StrongTypingException below.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage4RateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KazeiUriage4Rate' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                ' Example: setting KazeiUriage4Rate to 0.08D stores a boxed Decimal 0.08.
                ' NKazeiUriage4Rate then returns that cell, already converted to the column's
                ' DataType.
                Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage4RateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage4RateKbn() As Object
            Get
                ' Raw cell for the KazeiUriage4RateKbn flag; returns DBNull.Value when it is
                ' empty.
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage4RateKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage4RateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean flag kept in its own column. Nothing in the setter of KazeiUriage4Rate or of
        ''' this property updates the other, so code that changes one must set the other itself if
        ''' they are meant to agree.
        ''' </summary>
        Public Property KazeiUriage4RateKbn() As Boolean
            Get
                Try 
                    ' Same conversion path as the other Boolean flags: raw cell, then NBool, then
                    ' the Boolean result.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage4RateKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KazeiUriage4RateKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                ' The value written here is the one NKazeiUriage4RateKbn returns immediately
                ' afterwards, because both go through the same named cell.
                Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage4RateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage5Kingaku() As Object
            Get
                ' The KazeiUriage5 group repeats the KazeiUriage4 pattern column for column:
                ' amount, amount flag, rate and rate flag, each with a raw and a typed accessor.
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage5KingakuColumn.ColumnName)
            End Get
            Set
                ' Example: NKazeiUriage5Kingaku = 1200D stores the boxed value, and
                ' KazeiUriage5Kingaku then reads back whatever NDec returns for that stored cell.
                Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage5KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage5Kingaku() As Decimal
            Get
                Try 
                    ' Same NDec path as KazeiUriage4Kingaku. Only an InvalidCastException from
                    ' this call is rewrapped.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage5KingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KazeiUriage5Kingaku' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                ' The value passes unchecked to the indexer. A negative or zero amount is stored
                ' as given, because this class applies no range rule.
                Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage5KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage5KingakuKbn() As Object
            Get
                ' Raw flag cell; DBNull.Value means the flag was never stored or was emptied
                ' explicitly.
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage5KingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage5KingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage5KingakuKbn() As Boolean
            Get
                Try 
                    ' NBool converts the flag. Its result for an empty cell is what every caller
                    ' of this property sees.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage5KingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KazeiUriage5KingakuKbn' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                ' Writes the Boolean into the same cell that NKazeiUriage5KingakuKbn reads.
                Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage5KingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage5Rate() As Object
            Get
                ' Raw accessor for KazeiUriage5Rate; use it rather than the typed property when an
                ' empty rate must be told apart from a stored one.
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage5RateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage5RateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage5Rate() As Decimal
            Get
                Try 
                    ' The rate is converted with NDec exactly as the amounts are; nothing marks it
                    ' as a rate in this code.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage5RateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KazeiUriage5Rate' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                ' Storing the rate raises the usual DataRow column-change events and may move the
                ' row to the Modified state.
                Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage5RateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage5RateKbn() As Object
            Get
                ' Returns the KazeiUriage5RateKbn cell unconverted.
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage5RateKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage5RateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage5RateKbn() As Boolean
            Get
                Try 
                    ' Boolean read through NBool; a conversion failure becomes
                    ' StrongTypingException naming KazeiUriage5RateKbn.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage5RateKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KazeiUriage5RateKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage5RateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage6Kingaku() As Object
            Get
                ' The KazeiUriage6 group follows the same amount, amount flag, rate and rate flag
                ' layout as groups 4 and 5.
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage6KingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage6KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage6Kingaku() As Decimal
            Get
                Try 
                    ' Decimal read of the KazeiUriage6Kingaku cell through NDec, wrapped for
                    ' InvalidCastException only.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage6KingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KazeiUriage6Kingaku' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                ' As with the other typed setters, this cannot store DBNull; use
                ' NKazeiUriage6Kingaku to empty the cell.
                Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage6KingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage6KingakuKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage6KingakuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage6KingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage6KingakuKbn() As Boolean
            Get
                Try 
                    ' Flag read for KazeiUriage6KingakuKbn through NBool.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage6KingakuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KazeiUriage6KingakuKbn' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage6KingakuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage6Rate() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage6RateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage6RateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage6Rate() As Decimal
            Get
                Try 
                    ' NDec converts the KazeiUriage6Rate cell. Other NullReplace callers in this
                    ' class use NBool or NStr, chosen to match each property's declared type.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage6RateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KazeiUriage6Rate' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage6RateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage6RateKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage6RateKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage6RateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage6RateKbn() As Boolean
            Get
                Try 
                    ' Boolean read of KazeiUriage6RateKbn. The catch below rewraps only a cast
                    ' failure.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage6RateKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KazeiUriage6RateKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KazeiUriage6RateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureitekiyoYuko() As Object
            Get
                ' Raw cell for TokureitekiyoYuko, separate from the TokureitekiyoMuko cell.
                Return Me(Me.tableT_Shz10PerShinkokushoKani.TokureitekiyoYukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.TokureitekiyoYukoColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TokureitekiyoYuko and TokureitekiyoMuko are two independent Boolean columns. Neither
        ''' setter touches the other, so this class allows both to be True or both False at once;
        ''' any rule between them must be kept by callers.
        ''' </summary>
        Public Property TokureitekiyoYuko() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoKani.TokureitekiyoYukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'TokureitekiyoYuko' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                ' Writing here leaves TokureitekiyoMuko unchanged.
                Me(Me.tableT_Shz10PerShinkokushoKani.TokureitekiyoYukoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTokureitekiyoMuko() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.TokureitekiyoMukoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.TokureitekiyoMukoColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of TokureitekiyoMuko, converted with NBool like the other flags.
        ''' </summary>
        Public Property TokureitekiyoMuko() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoKani.TokureitekiyoMukoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'TokureitekiyoMuko' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                ' Stores the Muko flag only. Clearing TokureitekiyoYuko when this is set is not
                ' done here.
                Me(Me.tableT_Shz10PerShinkokushoKani.TokureitekiyoMukoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBankName() As Object
            Get
                ' Raw BankName cell, which may be DBNull.Value.
                Return Me(Me.tableT_Shz10PerShinkokushoKani.BankNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.BankNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String fields use NStr instead of NDec or NBool, but keep the same
        ''' wrap-on-InvalidCastException pattern.
        ''' </summary>
        Public Property BankName() As String
            Get
                Try 
                    ' The raw cell goes to NStr and its result is returned as the String. Whether
                    ' an empty cell yields Nothing or some string is decided by NStr.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoKani.BankNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'BankName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The String is stored as given; no trimming or length check is made in this
                ' class.
                Me(Me.tableT_Shz10PerShinkokushoKani.BankNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBankKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.BankKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.BankKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BankKbn and ShitenKbn are declared String, unlike the Boolean ShitenNameKbn and
        ''' KozaBangoKbn, so they are read through NStr rather than NBool.
        ''' </summary>
        Public Property BankKbn() As String
            Get
                Try 
                    ' String read of BankKbn; any coded values it holds are not interpreted in
                    ' this class.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoKani.BankKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'BankKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.BankKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShitenName() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.ShitenNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.ShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text view of ShitenName through NStr.
        ''' </summary>
        Public Property ShitenName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoKani.ShitenNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'ShitenName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.ShitenNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShitenNameKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.ShitenNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.ShitenNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean flag for ShitenName, kept in its own column beside the text. Setting one does
        ''' not change the other.
        ''' </summary>
        Public Property ShitenNameKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoKani.ShitenNameKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'ShitenNameKbn' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.ShitenNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShitenKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.ShitenKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.ShitenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of ShitenKbn, read with NStr like BankKbn.
        ''' </summary>
        Public Property ShitenKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoKani.ShitenKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'ShitenKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.ShitenKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYokinName() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.YokinNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.YokinNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text view of YokinName through NStr.
        ''' </summary>
        Public Property YokinName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoKani.YokinNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'YokinName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.YokinNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKozaBango() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KozaBangoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KozaBangoColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KozaBango is exposed as a String. Reads go through NStr and writes store the string as
        ''' given, so any formatting is left to callers.
        ''' </summary>
        Public Property KozaBango() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz10PerShinkokushoKani.KozaBangoColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KozaBango' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KozaBangoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKozaBangoKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerShinkokushoKani.KozaBangoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerShinkokushoKani.KozaBangoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean flag paired with KozaBango, converted with NBool.
        ''' </summary>
        Public Property KozaBangoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerShinkokushoKani.KozaBangoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerShinkokushoKani' にある列 'KozaBangoKbn' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                ' Stores the flag only; KozaBango itself is not touched.
                Me(Me.tableT_Shz10PerShinkokushoKani.KozaBangoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NYubinkyokuName() As Object
            Get
                ' YubinkyokuName has only this raw Object accessor among the members shown here,
                ' so readers receive DBNull.Value for an empty cell and must convert the value
                ' themselves.
                Return Me(Me.tableT_Shz10PerShinkokushoKani.YubinkyokuNameColumn.ColumnName)
            End Get
            Set
                ' Any Object is written unchecked to the YubinkyokuName cell. DBNull.Value empties
                ' it, and a type the column cannot hold fails in the DataRow indexer.
                Me(Me.tableT_Shz10PerShinkokushoKani.YubinkyokuNameColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
