' Gives typed access to one row of the T_ShzVR030Fhyo2_2Ippan table: the JimushoID and NaibuID
' columns, a set of decimal amount columns, the KazeiUriageRate column and several boolean Kbn
' columns. Each column is exposed twice. An N-prefixed Object property reads and writes the raw
' cell, DBNull included. A typed property passes the raw cell through NStr, NInt, NDec or NBool
' from the imported NullReplace module. Every accessor reaches its column through the typed table
' reference set in the constructor. The decimal and boolean getters turn an InvalidCastException
' from conversion into a StrongTypingException, while the two ID getters let exceptions pass
' unchanged.
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace

Partial Public Class ShzVR030Fhyo2_2IppanData
    Inherits Global.System.Data.DataSet

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_ShzVR030Fhyo2_2IppanRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The constructor is Friend and takes a DataRowBuilder, which DataTable supplies when it
        ''' creates a row, so new rows come from the owning table's row-creation methods rather than
        ''' from callers directly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor must run first because it binds the row to its table; Me.Table
            ' is only meaningful after it returns.
            MyBase.New(rb)
            ' Caches the owner as the typed table so that every accessor below can reach its
            ' column objects; if the owner is not a T_ShzVR030Fhyo2_2IppanDataTable, CType throws
            ' InvalidCastException and the row is never built.
            Me.tableT_ShzVR030Fhyo2_2Ippan = CType(Me.Table,T_ShzVR030Fhyo2_2IppanDataTable)
        End Sub

        ''' <summary>
        ''' Raw accessor: returns whatever the cell holds, DBNull.Value included, with no
        ''' conversion, so it is the property to use for testing whether the column is empty or for
        ''' writing DBNull.Value back.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                ' The indexer is keyed by column name, so the column is found by name on every
                ' access; the result is the boxed cell value and needs a cast before use as text.
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.JimushoIDColumn.ColumnName)
            End Get
            Set
                ' Writing through the DataRow indexer lets the column convert the value to its own
                ' DataType; a value it cannot convert raises ArgumentException.
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed view of the same cell as NJimushoID: both properties address one column, so a
        ''' write through either is seen by the other.
        ''' </summary>
        Public Property JimushoID() As String
            Get
                ' The raw cell goes to NStr and its result is returned as is; what an empty cell
                ' reads as depends on NStr, and there is no Try block here, so any exception NStr
                ' raises reaches the caller unwrapped.
                Return NStr(Me(tableT_ShzVR030Fhyo2_2Ippan.JimushoIDColumn.ColumnName))
            End Get
            Set(ByVal value As String)
                ' Stores the string directly; reading back through NJimushoID returns the same
                ' text boxed as Object.
                Me(tableT_ShzVR030Fhyo2_2Ippan.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Same raw pattern as NJimushoID, here for the NaibuID column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Integer view of the NaibuID cell, converted by NInt on every read; nothing is cached in
        ''' the row.
        ''' </summary>
        Public Property NaibuID() As Integer
            Get
                ' For example, a cell holding 42 comes back as 42; DBNull handling is NInt's own
                ' and, with no Try block, its exceptions are not rewrapped.
                Return NInt(Me(tableT_ShzVR030Fhyo2_2Ippan.NaibuIDColumn.ColumnName))
            End Get
            Set(ByVal value As Integer)
                ' An Integer argument always carries a number, so this setter can never clear the
                ' column; assign DBNull.Value through NNaibuID for that.
                Me(tableT_ShzVR030Fhyo2_2Ippan.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for Fhyo2_2Kingaku1A; like every N-prefixed property it bypasses NDec
        ''' entirely.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku1A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku1AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku1AColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view sharing one cell with NFhyo2_2Kingaku1A.
        ''' </summary>
        Public Property Fhyo2_2Kingaku1A() As Decimal
            Get
                Try 
                    ' NDec converts the raw cell; only an InvalidCastException from it is caught,
                    ' so any other exception type escapes unchanged.
                    Return NDec(Me(tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku1AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Rethrows as StrongTypingException with the cast failure kept as
                    ' InnerException; the message names the table and column and says the value is
                    ' DBNull.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku1A' の値は DBNu"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                ' The setter uses the implicit Decimal value parameter; for example, assigning
                ' 1500D stores a boxed 1500 that NFhyo2_2Kingaku1A then returns as Object, and no
                ' DBNull can be written this way.
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku1AColumn.ColumnName) = value
            End Set
        End Property
        '2018/11/16　表２－２の高額特例対象個別資産に対する課税標準額等の内訳書の金額・合計額 総額の合計額Ａ項目復活　電子連動 end

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku1B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku1BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku1BColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Same Decimal pattern as Fhyo2_2Kingaku1A, for the B column of row 1.
        ''' </summary>
        Public Property Fhyo2_2Kingaku1B() As Decimal
            Get
                Try 
                    Return NDec(Me(tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku1BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' Same wrapping as for Fhyo2_2Kingaku1A, with the column name in the message
                    ' changed to Fhyo2_2Kingaku1B.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku1B' の値は DBNu"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku1BColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for Fhyo2_2Kingaku1C; its flag partner is Fhyo2_2Kingaku1CKbn, a separate
        ''' column that is not read or written here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku1C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku1CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku1CColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of the C amount; reading it never consults the Kbn flag column, so any link
        ''' between the two is kept by callers.
        ''' </summary>
        Public Property Fhyo2_2Kingaku1C() As Decimal
            Get
                Try 
                    Return NDec(Me(tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku1CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku1C' の値は DBNu"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku1CColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku1CKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku1CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku1CKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean view of the flag cell: NBool converts the raw value, so a stored True reads back
        ''' as True, and a conversion InvalidCastException is rewrapped as for the amount columns.
        ''' </summary>
        Public Property Fhyo2_2Kingaku1CKbn() As Boolean
            Get
                Try 
                    ' Each read converts afresh, so changing the cell through NFhyo2_2Kingaku1CKbn
                    ' is visible here at once.
                    Return NBool(Me(tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku1CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku1CKbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                ' A Boolean value is always True or False, so clearing this column to DBNull needs
                ' NFhyo2_2Kingaku1CKbn.
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku1CKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku1X() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku1XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku1XColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of the X amount for row 1, using the same NDec conversion and exception
        ''' wrapping as the A, B and C amounts.
        ''' </summary>
        Public Property Fhyo2_2Kingaku1X() As Decimal
            Get
                Try 
                    Return NDec(Me(tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku1XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku1X' の値は DBNu"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku1XColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku4X() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku4XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku4XColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of the X amount for row 4; of the A, B, C and X columns, this row has only
        ''' X.
        ''' </summary>
        Public Property Fhyo2_2Kingaku4X() As Decimal
            Get
                Try 
                    Return NDec(Me(tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku4XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku4X' の値は DBNu"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku4XColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku7X() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku7XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku7XColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of the X amount for row 7; like row 4, only the X column exists for this
        ''' row.
        ''' </summary>
        Public Property Fhyo2_2Kingaku7X() As Decimal
            Get
                Try 
                    Return NDec(Me(tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku7XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku7X' の値は DBNu"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku7XColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for KazeiUriageRate, which unlike the amount columns has no Fhyo2_2 prefix
        ''' in its column name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriageRate() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.KazeiUriageRateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.KazeiUriageRateColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' The rate goes through the same NDec conversion as the amounts; the property stores the
        ''' number exactly as given and does no scaling, so the range of values is set by whoever
        ''' writes it.
        ''' </summary>
        Public Property KazeiUriageRate() As Decimal
            Get
                Try 
                    Return NDec(Me(tableT_ShzVR030Fhyo2_2Ippan.KazeiUriageRateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The message text breaks at a different point from the other columns only
                    ' because the column name differs in length; the content follows the same
                    ' pattern.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'KazeiUriageRate' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.KazeiUriageRateColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku9A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku9AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku9AColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of the A amount for row 9; rows 9 and 10 repeat the A/B/C/Kbn layout seen
        ''' for row 1.
        ''' </summary>
        Public Property Fhyo2_2Kingaku9A() As Decimal
            Get
                Try 
                    Return NDec(Me(tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku9AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku9A' の値は DBNu"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku9AColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku9B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku9BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku9BColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of the B amount for row 9, independent of the A and C cells.
        ''' </summary>
        Public Property Fhyo2_2Kingaku9B() As Decimal
            Get
                Try 
                    Return NDec(Me(tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku9BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku9B' の値は DBNu"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku9BColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku9C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku9CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku9CColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of the C amount for row 9; its flag is stored separately in
        ''' Fhyo2_2Kingaku9CKbn.
        ''' </summary>
        Public Property Fhyo2_2Kingaku9C() As Decimal
            Get
                Try 
                    Return NDec(Me(tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku9CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku9C' の値は DBNu"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku9CColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku9CKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku9CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku9CKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean flag paired by name with Fhyo2_2Kingaku9C, converted through NBool exactly like
        ''' Fhyo2_2Kingaku1CKbn.
        ''' </summary>
        Public Property Fhyo2_2Kingaku9CKbn() As Boolean
            Get
                Try 
                    Return NBool(Me(tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku9CKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku9CKbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                ' As with the other flags, the typed setter can only store True or False; use
                ' NFhyo2_2Kingaku9CKbn to write DBNull.
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku9CKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku9X() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku9XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku9XColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of the X amount for row 9.
        ''' </summary>
        Public Property Fhyo2_2Kingaku9X() As Decimal
            Get
                Try 
                    Return NDec(Me(tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku9XColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku9X' の値は DBNu"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku9XColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku10A() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku10AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku10AColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of the A amount for row 10; here the flag column belongs to A rather than
        ''' to C, as Fhyo2_2Kingaku10AKbn.
        ''' </summary>
        Public Property Fhyo2_2Kingaku10A() As Decimal
            Get
                Try 
                    Return NDec(Me(tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku10AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku10A' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku10AColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku10AKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku10AKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku10AKbnColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean flag paired by name with Fhyo2_2Kingaku10A; the getter converts through NBool
        ''' and rewraps an InvalidCastException like the other flags.
        ''' </summary>
        Public Property Fhyo2_2Kingaku10AKbn() As Boolean
            Get
                Try 
                    Return NBool(Me(tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku10AKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku10AKbn' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku10AKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFhyo2_2Kingaku10B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku10BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku10BColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal view of the B amount for row 10, the last column in this row class; it follows
        ''' the same raw-plus-typed pattern as all the other amounts.
        ''' </summary>
        Public Property Fhyo2_2Kingaku10B() As Decimal
            Get
                Try 
                    Return NDec(Me(tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku10BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo2_2Ippan' にある列 'Fhyo2_2Kingaku10B' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                ' Stores the Decimal directly; as with every typed setter here, nothing is written
                ' to any other column.
                Me(Me.tableT_ShzVR030Fhyo2_2Ippan.Fhyo2_2Kingaku10BColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
