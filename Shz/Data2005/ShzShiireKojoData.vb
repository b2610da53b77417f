' Defines a strongly typed DataSet that holds one table, T_ShzShiireKojo, with 52 columns keyed by
' the pair JimushoID and NaibuID, along with its typed row class, its row-change event arguments
' and their delegate. The DataSet constructor builds the table through InitClass. Clone, XML
' reading, binary deserialization and removal of a table each end in InitVars, which rebinds the
' cached table and column fields by name. Rows read and write their cells through those cached
' columns. Each column has a raw Object property and a typed property that converts through the
' imported helpers (NStr, NDec, NBool, NInt); all columns except the two key columns also have an
' IsNull/SetNull pair. The column fields stay Nothing until InitClass or InitVars has run, so
' every row accessor depends on one of those having bound them first.
Option Strict On
Option Explicit On

Imports System.Runtime.Serialization
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace

''' <summary>
''' Serializable lets the DataSet take part in runtime serialization, which comes back in through
''' the protected constructor at the end of the class. DebuggerStepThrough makes the debugger step
''' over all members of the class, so only an explicit breakpoint stops inside it. The DataSet owns
''' exactly one typed table, held in tableT_ShzShiireKojo.
''' </summary>
<System.Serializable(), _
System.Diagnostics.DebuggerStepThrough(), _
System.ComponentModel.DesignerCategory("code"), _
System.ComponentModel.ToolboxItem(True)> _
Public Class ShzShiireKojoData
    Inherits DataSet

    ''' <summary>
    ''' InitClass uses this as the DataSetName, so a freshly built instance carries it.
    ''' ReadXmlSerializable and the deserialization constructor instead copy DataSetName from the
    ''' incoming data, and that name may differ from this constant.
    ''' </summary>
    Public Const TypeDataSetId As String = "ShzShiireKojoData"

#Region "T_ShzShiireKojoDataTable"

    ''' <summary>
    ''' Cached reference to the typed table in Tables, set by InitClass or InitVars. InitVars sets
    ''' it to Nothing when no table named T_ShzShiireKojo exists, so after a table removal, or an
    ''' XML read without that table, the T_ShzShiireKojo property returns Nothing.
    ''' </summary>
    Private tableT_ShzShiireKojo As T_ShzShiireKojoDataTable

    ''' <summary>
    ''' Typed DataTable for T_ShzShiireKojo. InitClass creates the columns in a fixed order and
    ''' caches them in the fields below; AddT_ShzShiireKojoRow depends on exactly that order. The
    ''' class also enumerates its raw Rows and re-raises the four base row events as typed events
    ''' carrying a T_ShzShiireKojoRow.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class T_ShzShiireKojoDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' String key column at ItemArray index 0, and it may not be null. Together with
        ''' columnNaibuID it forms the primary key ShzShiireKojoDataKey1, so each pair of values may
        ''' appear only once in the table.
        ''' </summary>
        Private columnJimushoID As DataColumn

        ''' <summary>
        ''' Integer key column at index 1, and it may not be null. The key lists JimushoID first and
        ''' NaibuID second, and FindByJimushoIDNaibuID passes its values to Rows.Find in that same
        ''' order.
        ''' </summary>
        Private columnNaibuID As DataColumn

        ''' <summary>
        ''' Decimal column at index 2, the first of group 1. Groups 1, 2 and 5 each have an Iran and
        ''' a Roran amount with a Boolean Kbn column right after each amount. Groups 3, 4 and 6 to
        ''' 11 have only the Iran, Roran and Kazeishiire amounts.
        ''' </summary>
        Private columnShiireKojo1Iran As DataColumn

        ''' <summary>
        ''' Boolean column at index 3, following the amount it is paired with. Like every column
        ''' except the two keys, it allows DBNull, so a new row holds DBNull here until a value is
        ''' assigned.
        ''' </summary>
        Private columnShiireKojo1IranKbn As DataColumn

        Private columnShiireKojo1Roran As DataColumn

        Private columnShiireKojo1RoranKbn As DataColumn

        ''' <summary>
        ''' Decimal column at index 6. A Kazeishiire column exists in every numbered group from 1 to
        ''' 13, and it is the only column that all thirteen groups have.
        ''' </summary>
        Private columnShiireKojo1Kazeishiire As DataColumn

        ''' <summary>
        ''' Group 2 mirrors group 1 column for column, at indexes 7 to 11.
        ''' </summary>
        Private columnShiireKojo2Iran As DataColumn

        Private columnShiireKojo2IranKbn As DataColumn

        Private columnShiireKojo2Roran As DataColumn

        Private columnShiireKojo2RoranKbn As DataColumn

        Private columnShiireKojo2Kazeishiire As DataColumn

        ''' <summary>
        ''' Group 3 starts at index 12 and has no Kbn columns.
        ''' </summary>
        Private columnShiireKojo3Iran As DataColumn

        Private columnShiireKojo3Roran As DataColumn

        Private columnShiireKojo3Kazeishiire As DataColumn

        Private columnShiireKojo4Iran As DataColumn

        Private columnShiireKojo4Roran As DataColumn

        Private columnShiireKojo4Kazeishiire As DataColumn

        ''' <summary>
        ''' Group 5 starts at index 18 and again has the two Boolean Kbn columns, at indexes 19 and
        ''' 21.
        ''' </summary>
        Private columnShiireKojo5Iran As DataColumn

        Private columnShiireKojo5IranKbn As DataColumn

        Private columnShiireKojo5Roran As DataColumn

        Private columnShiireKojo5RoranKbn As DataColumn

        Private columnShiireKojo5Kazeishiire As DataColumn

        Private columnShiireKojo6Iran As DataColumn

        Private columnShiireKojo6Roran As DataColumn

        Private columnShiireKojo6Kazeishiire As DataColumn

        Private columnShiireKojo7Iran As DataColumn

        Private columnShiireKojo7Roran As DataColumn

        Private columnShiireKojo7Kazeishiire As DataColumn

        ''' <summary>
        ''' String column at index 29, placed between group 7 and group 8. It must stay between
        ''' ShiireKojo7Kazeishiire and ShiireKojo8Iran in InitClass and in AddT_ShzShiireKojoRow, or
        ''' every later positional value shifts by one.
        ''' </summary>
        Private columnShiireKojoShotokuName As DataColumn

        Private columnShiireKojo8Iran As DataColumn

        Private columnShiireKojo8Roran As DataColumn

        Private columnShiireKojo8Kazeishiire As DataColumn

        Private columnShiireKojo9Iran As DataColumn

        Private columnShiireKojo9Roran As DataColumn

        Private columnShiireKojo9Kazeishiire As DataColumn

        Private columnShiireKojo10Iran As DataColumn

        Private columnShiireKojo10Roran As DataColumn

        Private columnShiireKojo10Kazeishiire As DataColumn

        Private columnShiireKojo11Iran As DataColumn

        Private columnShiireKojo11Roran As DataColumn

        Private columnShiireKojo11Kazeishiire As DataColumn

        ''' <summary>
        ''' Groups 12 and 13 each have only a Kazeishiire column, at indexes 42 and 43.
        ''' </summary>
        Private columnShiireKojo12Kazeishiire As DataColumn

        Private columnShiireKojo13Kazeishiire As DataColumn

        ''' <summary>
        ''' Three Boolean columns at indexes 44 to 46 come before the free-text Other column.
        ''' Nothing in this class links the Other text to the OtherKbn flag; they are separate
        ''' cells.
        ''' </summary>
        Private columnKoteiShisanKbn As DataColumn

        Private columnShiireKinKbn As DataColumn

        Private columnOtherKbn As DataColumn

        Private columnOther As DataColumn

        ''' <summary>
        ''' String column at index 48, the last of the business columns before the three bookkeeping
        ''' columns.
        ''' </summary>
        Private columnTokushuJijo As DataColumn

        ''' <summary>
        ''' Byte array column at index 49. The table puts no rule on its content, and nothing in
        ''' this class compares one version with another.
        ''' </summary>
        Private columnRowVersion As DataColumn

        ''' <summary>
        ''' String column at index 50 and, next to it, the Date column at index 51; both allow
        ''' DBNull like every other non-key column.
        ''' </summary>
        Private columnLastUpdateUserID As DataColumn

        Private columnLastUpdateTime As DataColumn

        ''' <summary>
        ''' Called by InitClass of the DataSet and by CreateInstance. It names the table
        ''' T_ShzShiireKojo, the name that InitVars and ReadXmlSerializable look up, and then builds
        ''' all 52 columns and the key.
        ''' </summary>
        Friend Sub New()
            MyBase.New("T_ShzShiireKojo")
            Me.InitClass()
        End Sub

        ''' <summary>
        ''' Copy constructor used while rebuilding from XML or from a serialized schema. It copies
        ''' the table name and table-level settings but creates no columns, so the column fields
        ''' stay Nothing until the DataSet merges the source schema in and calls InitVars. The
        ''' source table must belong to a DataSet, because its DataSet is read in each comparison.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            ' CaseSensitive, Locale and Namespace are copied only when the source table differs
            ' from its own DataSet. Otherwise the new table keeps inheriting the value from the
            ' DataSet it is added to. Example: if the source table and its DataSet are both
            ' case-insensitive, nothing is set here, and the new table follows ShzShiireKojoData's
            ' CaseSensitive setting.
            If table.CaseSensitive <> table.DataSet.CaseSensitive Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names, so two CultureInfo objects for the
            ' same culture count as equal. For example, en-US against en-US copies nothing.
            If table.Locale.ToString <> table.DataSet.Locale.ToString Then
                Me.Locale = table.Locale
            End If
            If table.Namespace <> table.DataSet.Namespace Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix, MinimumCapacity and DisplayExpression are copied without any comparison.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
            Me.DisplayExpression = table.DisplayExpression
        End Sub

        ''' <summary>
        ''' Returns Rows.Count, which includes rows marked Deleted until their changes are accepted.
        ''' Browsable(False) hides the property from the designer's property grid.
        ''' </summary>
        <System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The column accessors are Friend, so only code in this assembly, mainly
        ''' T_ShzShiireKojoRow, can reach them. Each returns its cached field, which is Nothing
        ''' until InitClass or InitVars has bound it.
        ''' </summary>
        Friend ReadOnly Property JimushoIDColumn() As DataColumn
            Get
                Return Me.columnJimushoID
            End Get
        End Property

        Friend ReadOnly Property NaibuIDColumn() As DataColumn
            Get
                Return Me.columnNaibuID
            End Get
        End Property


        ''' <summary>
        ''' The accessors follow the column order of InitClass. Adding a column means adding a
        ''' field, an accessor, a line in InitVars, a line in InitClass and a parameter at the
        ''' matching position in AddT_ShzShiireKojoRow, plus a pair of row properties.
        ''' </summary>
        Friend ReadOnly Property ShiireKojo1IranColumn() As DataColumn
            Get
                Return Me.columnShiireKojo1Iran
            End Get
        End Property


        Friend ReadOnly Property ShiireKojo1IranKbnColumn() As DataColumn
            Get
                Return Me.columnShiireKojo1IranKbn
            End Get
        End Property

        Friend ReadOnly Property ShiireKojo1RoranColumn() As DataColumn
            Get
                Return Me.columnShiireKojo1Roran
            End Get
        End Property

        Friend ReadOnly Property ShiireKojo1RoranKbnColumn() As DataColumn
            Get
                Return Me.columnShiireKojo1RoranKbn
            End Get
        End Property

        Friend ReadOnly Property ShiireKojo1KazeishiireColumn() As DataColumn
            Get
                Return Me.columnShiireKojo1Kazeishiire
            End Get
        End Property


        Friend ReadOnly Property ShiireKojo2IranColumn() As DataColumn
            Get
                Return Me.columnShiireKojo2Iran
            End Get
        End Property


        Friend ReadOnly Property ShiireKojo2IranKbnColumn() As DataColumn
            Get
                Return Me.columnShiireKojo2IranKbn
            End Get
        End Property

        Friend ReadOnly Property ShiireKojo2RoranColumn() As DataColumn
            Get
                Return Me.columnShiireKojo2Roran
            End Get
        End Property

        Friend ReadOnly Property ShiireKojo2RoranKbnColumn() As DataColumn
            Get
                Return Me.columnShiireKojo2RoranKbn
            End Get
        End Property

        Friend ReadOnly Property ShiireKojo2KazeishiireColumn() As DataColumn
            Get
                Return Me.columnShiireKojo2Kazeishiire
            End Get
        End Property


        Friend ReadOnly Property ShiireKojo3IranColumn() As DataColumn
            Get
                Return Me.columnShiireKojo3Iran
            End Get
        End Property

        Friend ReadOnly Property ShiireKojo3RoranColumn() As DataColumn
            Get
                Return Me.columnShiireKojo3Roran
            End Get
        End Property

        Friend ReadOnly Property ShiireKojo3KazeishiireColumn() As DataColumn
            Get
                Return Me.columnShiireKojo3Kazeishiire
            End Get
        End Property

        Friend ReadOnly Property ShiireKojo4IranColumn() As DataColumn
            Get
                Return Me.columnShiireKojo4Iran
            End Get
        End Property

        Friend ReadOnly Property ShiireKojo4RoranColumn() As DataColumn
            Get
                Return Me.columnShiireKojo4Roran
            End Get
        End Property

        Friend ReadOnly Property ShiireKojo4KazeishiireColumn() As DataColumn
            Get
                Return Me.columnShiireKojo4Kazeishiire
            End Get
        End Property


        Friend ReadOnly Property ShiireKojo5IranColumn() As DataColumn
            Get
                Return Me.columnShiireKojo5Iran
            End Get
        End Property


        Friend ReadOnly Property ShiireKojo5IranKbnColumn() As DataColumn
            Get
                Return Me.columnShiireKojo5IranKbn
            End Get
        End Property

        Friend ReadOnly Property ShiireKojo5RoranColumn() As DataColumn
            Get
                Return Me.columnShiireKojo5Roran
            End Get
        End Property

        Friend ReadOnly Property ShiireKojo5RoranKbnColumn() As DataColumn
            Get
                Return Me.columnShiireKojo5RoranKbn
            End Get
        End Property

        Friend ReadOnly Property ShiireKojo5KazeishiireColumn() As DataColumn
            Get
                Return Me.columnShiireKojo5Kazeishiire
            End Get
        End Property


        Friend ReadOnly Property ShiireKojo6IranColumn() As DataColumn
            Get
                Return Me.columnShiireKojo6Iran
            End Get
        End Property

        Friend ReadOnly Property ShiireKojo6RoranColumn() As DataColumn
            Get
                Return Me.columnShiireKojo6Roran
            End Get
        End Property

        Friend ReadOnly Property ShiireKojo6KazeishiireColumn() As DataColumn
            Get
                Return Me.columnShiireKojo6Kazeishiire
            End Get
        End Property


        Friend ReadOnly Property ShiireKojo7IranColumn() As DataColumn
            Get
                Return Me.columnShiireKojo7Iran
            End Get
        End Property

        Friend ReadOnly Property ShiireKojo7RoranColumn() As DataColumn
            Get
                Return Me.columnShiireKojo7Roran
            End Get
        End Property

        Friend ReadOnly Property ShiireKojo7KazeishiireColumn() As DataColumn
            Get
                Return Me.columnShiireKojo7Kazeishiire
            End Get
        End Property


        ''' <summary>
        ''' Accessor for the one String column that sits inside the run of numbered groups, at index
        ''' 29.
        ''' </summary>
        Friend ReadOnly Property ShiireKojoShotokuNameColumn() As DataColumn
            Get
                Return Me.columnShiireKojoShotokuName
            End Get
        End Property


        Friend ReadOnly Property ShiireKojo8IranColumn() As DataColumn
            Get
                Return Me.columnShiireKojo8Iran
            End Get
        End Property

        Friend ReadOnly Property ShiireKojo8RoranColumn() As DataColumn
            Get
                Return Me.columnShiireKojo8Roran
            End Get
        End Property

        Friend ReadOnly Property ShiireKojo8KazeishiireColumn() As DataColumn
            Get
                Return Me.columnShiireKojo8Kazeishiire
            End Get
        End Property


        Friend ReadOnly Property ShiireKojo9IranColumn() As DataColumn
            Get
                Return Me.columnShiireKojo9Iran
            End Get
        End Property

        Friend ReadOnly Property ShiireKojo9RoranColumn() As DataColumn
            Get
                Return Me.columnShiireKojo9Roran
            End Get
        End Property

        Friend ReadOnly Property ShiireKojo9KazeishiireColumn() As DataColumn
            Get
                Return Me.columnShiireKojo9Kazeishiire
            End Get
        End Property


        Friend ReadOnly Property ShiireKojo10IranColumn() As DataColumn
            Get
                Return Me.columnShiireKojo10Iran
            End Get
        End Property

        Friend ReadOnly Property ShiireKojo10RoranColumn() As DataColumn
            Get
                Return Me.columnShiireKojo10Roran
            End Get
        End Property

        Friend ReadOnly Property ShiireKojo10KazeishiireColumn() As DataColumn
            Get
                Return Me.columnShiireKojo10Kazeishiire
            End Get
        End Property


        Friend ReadOnly Property ShiireKojo11IranColumn() As DataColumn
            Get
                Return Me.columnShiireKojo11Iran
            End Get
        End Property

        Friend ReadOnly Property ShiireKojo11RoranColumn() As DataColumn
            Get
                Return Me.columnShiireKojo11Roran
            End Get
        End Property

        Friend ReadOnly Property ShiireKojo11KazeishiireColumn() As DataColumn
            Get
                Return Me.columnShiireKojo11Kazeishiire
            End Get
        End Property


        ''' <summary>
        ''' Groups 12 and 13 have only this kind of accessor, because they have no Iran or Roran
        ''' columns.
        ''' </summary>
        Friend ReadOnly Property ShiireKojo12KazeishiireColumn() As DataColumn
            Get
                Return Me.columnShiireKojo12Kazeishiire
            End Get
        End Property


        Friend ReadOnly Property ShiireKojo13KazeishiireColumn() As DataColumn
            Get
                Return Me.columnShiireKojo13Kazeishiire
            End Get
        End Property


        Friend ReadOnly Property KoteiShisanKbnColumn() As DataColumn
            Get
                Return Me.columnKoteiShisanKbn
            End Get
        End Property


        Friend ReadOnly Property ShiireKinKbnColumn() As DataColumn
            Get
                Return Me.columnShiireKinKbn
            End Get
        End Property


        Friend ReadOnly Property OtherKbnColumn() As DataColumn
            Get
                Return Me.columnOtherKbn
            End Get
        End Property


        Friend ReadOnly Property OtherColumn() As DataColumn
            Get
                Return Me.columnOther
            End Get
        End Property


        Friend ReadOnly Property TokushuJijoColumn() As DataColumn
            Get
                Return Me.columnTokushuJijo
            End Get
        End Property


        ''' <summary>
        ''' The last three accessors serve the bookkeeping columns at indexes 49 to 51, which the
        ''' row class reads through CType, NStr and CDate respectively.
        ''' </summary>
        Friend ReadOnly Property RowVersionColumn() As DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property

        Friend ReadOnly Property LastUpdateUserIDColumn() As DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property

        Friend ReadOnly Property LastUpdateTimeColumn() As DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property

        ''' <summary>
        ''' Default indexer. Rows(index) is cast to the typed row, and the cast holds for every row
        ''' because NewRowFromBuilder creates each row as a T_ShzShiireKojoRow. An index outside 0
        ''' to Count minus 1 makes the rows collection throw IndexOutOfRangeException.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As T_ShzShiireKojoRow
            Get
                Return CType(Me.Rows(index), T_ShzShiireKojoRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised by OnRowChanged after the base RowChanged event. It carries the row already cast
        ''' to T_ShzShiireKojoRow and the DataRowAction from the base event.
        ''' </summary>
        Public Event T_ShzShiireKojoRowChanged As T_ShzShiireKojoRowChangeEventHandler

        ''' <summary>
        ''' Raised by OnRowChanging before the change is committed. As with the base RowChanging
        ''' event, a handler that throws stops the change from being applied.
        ''' </summary>
        Public Event T_ShzShiireKojoRowChanging As T_ShzShiireKojoRowChangeEventHandler

        ''' <summary>
        ''' Raised after a row has been marked Deleted. At that point the row's current values can
        ''' no longer be read, only its original ones.
        ''' </summary>
        Public Event T_ShzShiireKojoRowDeleted As T_ShzShiireKojoRowChangeEventHandler

        ''' <summary>
        ''' Raised before deletion, while the row's current values can still be read.
        ''' </summary>
        Public Event T_ShzShiireKojoRowDeleting As T_ShzShiireKojoRowChangeEventHandler

        ''' <summary>
        ''' Adds a row made by NewT_ShzShiireKojoRow. While constraints are enforced, Rows.Add
        ''' checks the key: a JimushoID and NaibuID pair that is already present throws
        ''' ConstraintException, and a key cell still DBNull throws NoNullAllowedException.
        ''' </summary>
        Public Overloads Sub AddT_ShzShiireKojoRow(ByVal row As T_ShzShiireKojoRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and adds a row in one call. The 52 arguments map to cells by position, not by
        ''' name, so their order must match the column order from InitClass. Example: the 30th
        ''' argument, ShiireKojoShotokuName, lands at ItemArray index 29, the ShiireKojoShotokuName
        ''' column. The Decimal, Boolean and Integer parameters cannot carry DBNull, so a caller who
        ''' needs a null there calls the matching SetNull method on the returned row.
        ''' </summary>
        Public Overloads Function AddT_ShzShiireKojoRow(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal ShiireKojo1Iran As Decimal, ByVal ShiireKojo1IranKbn As Boolean, ByVal ShiireKojo1Roran As Decimal, ByVal ShiireKojo1RoranKbn As Boolean, ByVal ShiireKojo1Kazeishiire As Decimal, ByVal ShiireKojo2Iran As Decimal, ByVal ShiireKojo2IranKbn As Boolean, ByVal ShiireKojo2Roran As Decimal, ByVal ShiireKojo2RoranKbn As Boolean, ByVal ShiireKojo2Kazeishiire As Decimal, ByVal ShiireKojo3Iran As Decimal, ByVal ShiireKojo3Roran As Decimal, ByVal ShiireKojo3Kazeishiire As Decimal, ByVal ShiireKojo4Iran As Decimal, ByVal ShiireKojo4Roran As Decimal, ByVal ShiireKojo4Kazeishiire As Decimal, ByVal ShiireKojo5Iran As Decimal, ByVal ShiireKojo5IranKbn As Boolean, ByVal ShiireKojo5Roran As Decimal, ByVal ShiireKojo5RoranKbn As Boolean, ByVal ShiireKojo5Kazeishiire As Decimal, ByVal ShiireKojo6Iran As Decimal, ByVal ShiireKojo6Roran As Decimal, ByVal ShiireKojo6Kazeishiire As Decimal, ByVal ShiireKojo7Iran As Decimal, ByVal ShiireKojo7Roran As Decimal, ByVal ShiireKojo7Kazeishiire As Decimal, ByVal ShiireKojoShotokuName As String, ByVal ShiireKojo8Iran As Decimal, ByVal ShiireKojo8Roran As Decimal, ByVal ShiireKojo8Kazeishiire As Decimal, ByVal ShiireKojo9Iran As Decimal, ByVal ShiireKojo9Roran As Decimal, ByVal ShiireKojo9Kazeishiire As Decimal, ByVal ShiireKojo10Iran As Decimal, ByVal ShiireKojo10Roran As Decimal, ByVal ShiireKojo10Kazeishiire As Decimal, ByVal ShiireKojo11Iran As Decimal, ByVal ShiireKojo11Roran As Decimal, ByVal ShiireKojo11Kazeishiire As Decimal, ByVal ShiireKojo12Kazeishiire As Decimal, ByVal ShiireKojo13Kazeishiire As Decimal, ByVal KoteiShisanKbn As Boolean, ByVal ShiireKinKbn As Boolean, ByVal OtherKbn As Boolean, ByVal Other As String, ByVal TokushuJijo As String, ByVal RowVersion() As Byte, ByVal LastUpdateUserID As String, ByVal LastUpdateTime As Date) As T_ShzShiireKojoRow
            ' NewRow goes through NewRowFromBuilder, so this cast to the typed row always
            ' succeeds.
            Dim rowT_ShzShiireKojoRow As T_ShzShiireKojoRow = CType(Me.NewRow, T_ShzShiireKojoRow)
            ' Fills all 52 cells in a single assignment. An array longer than the column count
            ' would make ItemArray throw ArgumentException.
            rowT_ShzShiireKojoRow.ItemArray = New Object() {JimushoID, NaibuID, ShiireKojo1Iran, ShiireKojo1IranKbn, ShiireKojo1Roran, ShiireKojo1RoranKbn, ShiireKojo1Kazeishiire, ShiireKojo2Iran, ShiireKojo2IranKbn, ShiireKojo2Roran, ShiireKojo2RoranKbn, ShiireKojo2Kazeishiire, ShiireKojo3Iran, ShiireKojo3Roran, ShiireKojo3Kazeishiire, ShiireKojo4Iran, ShiireKojo4Roran, ShiireKojo4Kazeishiire, ShiireKojo5Iran, ShiireKojo5IranKbn, ShiireKojo5Roran, ShiireKojo5RoranKbn, ShiireKojo5Kazeishiire, ShiireKojo6Iran, ShiireKojo6Roran, ShiireKojo6Kazeishiire, ShiireKojo7Iran, ShiireKojo7Roran, ShiireKojo7Kazeishiire, ShiireKojoShotokuName, ShiireKojo8Iran, ShiireKojo8Roran, ShiireKojo8Kazeishiire, ShiireKojo9Iran, ShiireKojo9Roran, ShiireKojo9Kazeishiire, ShiireKojo10Iran, ShiireKojo10Roran, ShiireKojo10Kazeishiire, ShiireKojo11Iran, ShiireKojo11Roran, ShiireKojo11Kazeishiire, ShiireKojo12Kazeishiire, ShiireKojo13Kazeishiire, KoteiShisanKbn, ShiireKinKbn, OtherKbn, Other, TokushuJijo, RowVersion, LastUpdateUserID, LastUpdateTime}
            ' The key is checked only at this Add. If Add throws, the row stays detached and the
            ' function does not return it.
            Me.Rows.Add(rowT_ShzShiireKojoRow)
            Return rowT_ShzShiireKojoRow
        End Function

        ''' <summary>
        ''' Rows.Find works because InitClass marks ShzShiireKojoDataKey1 as the primary key. The
        ''' values must be given as JimushoID then NaibuID, and Nothing is returned when no row has
        ''' that pair. Example: FindByJimushoIDNaibuID("A01", 3) returns the row whose key cells
        ''' hold "A01" and 3, and it also matches "a01" because the DataSet sets CaseSensitive to
        ''' False.
        ''' </summary>
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As T_ShzShiireKojoRow
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}), T_ShzShiireKojoRow)
        End Function

        ''' <summary>
        ''' Hands out the enumerator of Rows, so For Each over the table yields Object items that
        ''' callers cast to T_ShzShiireKojoRow.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The base Clone produces a new instance through CreateInstance and copies the schema into
        ''' it. InitVars then rebinds the column fields by name to the clone's own columns, so row
        ''' accessors on the clone never read the source table's columns.
        ''' </summary>
        Public Overloads Overrides Function Clone() As DataTable
            Dim cln As T_ShzShiireKojoDataTable = CType(MyBase.Clone, T_ShzShiireKojoDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Called by the base class whenever it needs a fresh table of this type, as in Clone. The
        ''' parameterless constructor builds the full column set and the key.
        ''' </summary>
        Protected Overloads Overrides Function CreateInstance() As DataTable
            Return New T_ShzShiireKojoDataTable()
        End Function

        ''' <summary>
        ''' Looks up each column by name, so it depends on the names given in InitClass. A name that
        ''' is not present leaves its field Nothing, and any row accessor that uses that field then
        ''' fails with NullReferenceException.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnJimushoID = Me.Columns("JimushoID")
            Me.columnNaibuID = Me.Columns("NaibuID")
            Me.columnShiireKojo1Iran = Me.Columns("ShiireKojo1Iran")
            Me.columnShiireKojo1IranKbn = Me.Columns("ShiireKojo1IranKbn")
            Me.columnShiireKojo1Roran = Me.Columns("ShiireKojo1Roran")
            Me.columnShiireKojo1RoranKbn = Me.Columns("ShiireKojo1RoranKbn")
            Me.columnShiireKojo1Kazeishiire = Me.Columns("ShiireKojo1Kazeishiire")
            Me.columnShiireKojo2Iran = Me.Columns("ShiireKojo2Iran")
            Me.columnShiireKojo2IranKbn = Me.Columns("ShiireKojo2IranKbn")
            Me.columnShiireKojo2Roran = Me.Columns("ShiireKojo2Roran")
            Me.columnShiireKojo2RoranKbn = Me.Columns("ShiireKojo2RoranKbn")
            Me.columnShiireKojo2Kazeishiire = Me.Columns("ShiireKojo2Kazeishiire")
            Me.columnShiireKojo3Iran = Me.Columns("ShiireKojo3Iran")
            Me.columnShiireKojo3Roran = Me.Columns("ShiireKojo3Roran")
            Me.columnShiireKojo3Kazeishiire = Me.Columns("ShiireKojo3Kazeishiire")
            Me.columnShiireKojo4Iran = Me.Columns("ShiireKojo4Iran")
            Me.columnShiireKojo4Roran = Me.Columns("ShiireKojo4Roran")
            Me.columnShiireKojo4Kazeishiire = Me.Columns("ShiireKojo4Kazeishiire")
            Me.columnShiireKojo5Iran = Me.Columns("ShiireKojo5Iran")
            Me.columnShiireKojo5IranKbn = Me.Columns("ShiireKojo5IranKbn")
            Me.columnShiireKojo5Roran = Me.Columns("ShiireKojo5Roran")
            Me.columnShiireKojo5RoranKbn = Me.Columns("ShiireKojo5RoranKbn")
            Me.columnShiireKojo5Kazeishiire = Me.Columns("ShiireKojo5Kazeishiire")
            Me.columnShiireKojo6Iran = Me.Columns("ShiireKojo6Iran")
            Me.columnShiireKojo6Roran = Me.Columns("ShiireKojo6Roran")
            Me.columnShiireKojo6Kazeishiire = Me.Columns("ShiireKojo6Kazeishiire")
            Me.columnShiireKojo7Iran = Me.Columns("ShiireKojo7Iran")
            Me.columnShiireKojo7Roran = Me.Columns("ShiireKojo7Roran")
            Me.columnShiireKojo7Kazeishiire = Me.Columns("ShiireKojo7Kazeishiire")
            Me.columnShiireKojoShotokuName = Me.Columns("ShiireKojoShotokuName")
            Me.columnShiireKojo8Iran = Me.Columns("ShiireKojo8Iran")
            Me.columnShiireKojo8Roran = Me.Columns("ShiireKojo8Roran")
            Me.columnShiireKojo8Kazeishiire = Me.Columns("ShiireKojo8Kazeishiire")
            Me.columnShiireKojo9Iran = Me.Columns("ShiireKojo9Iran")
            Me.columnShiireKojo9Roran = Me.Columns("ShiireKojo9Roran")
            Me.columnShiireKojo9Kazeishiire = Me.Columns("ShiireKojo9Kazeishiire")
            Me.columnShiireKojo10Iran = Me.Columns("ShiireKojo10Iran")
            Me.columnShiireKojo10Roran = Me.Columns("ShiireKojo10Roran")
            Me.columnShiireKojo10Kazeishiire = Me.Columns("ShiireKojo10Kazeishiire")
            Me.columnShiireKojo11Iran = Me.Columns("ShiireKojo11Iran")
            Me.columnShiireKojo11Roran = Me.Columns("ShiireKojo11Roran")
            Me.columnShiireKojo11Kazeishiire = Me.Columns("ShiireKojo11Kazeishiire")
            Me.columnShiireKojo12Kazeishiire = Me.Columns("ShiireKojo12Kazeishiire")
            Me.columnShiireKojo13Kazeishiire = Me.Columns("ShiireKojo13Kazeishiire")
            Me.columnKoteiShisanKbn = Me.Columns("KoteiShisanKbn")
            Me.columnShiireKinKbn = Me.Columns("ShiireKinKbn")
            Me.columnOtherKbn = Me.Columns("OtherKbn")
            Me.columnOther = Me.Columns("Other")
            Me.columnTokushuJijo = Me.Columns("TokushuJijo")
            Me.columnRowVersion = Me.Columns("RowVersion")
            Me.columnLastUpdateUserID = Me.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = Me.Columns("LastUpdateTime")
        End Sub

        ''' <summary>
        ''' Builds the schema: 52 columns in the order ItemArray uses, then the key constraint. The
        ''' key comes after the columns exist, and the AllowDBNull settings on the two key columns
        ''' follow it.
        ''' </summary>
        Private Sub InitClass()
            ' Each column gets no expression (Nothing) and MappingType.Element, so it is written
            ' as a child element when the DataSet is saved as XML.
            Me.columnJimushoID = New DataColumn("JimushoID", GetType(String), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New DataColumn("NaibuID", GetType(Integer), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnNaibuID)
            Me.columnShiireKojo1Iran = New DataColumn("ShiireKojo1Iran", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnShiireKojo1Iran)
            Me.columnShiireKojo1IranKbn = New DataColumn("ShiireKojo1IranKbn", GetType(Boolean), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnShiireKojo1IranKbn)
            Me.columnShiireKojo1Roran = New DataColumn("ShiireKojo1Roran", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnShiireKojo1Roran)
            Me.columnShiireKojo1RoranKbn = New DataColumn("ShiireKojo1RoranKbn", GetType(Boolean), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnShiireKojo1RoranKbn)
            Me.columnShiireKojo1Kazeishiire = New DataColumn("ShiireKojo1Kazeishiire", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnShiireKojo1Kazeishiire)
            Me.columnShiireKojo2Iran = New DataColumn("ShiireKojo2Iran", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnShiireKojo2Iran)
            Me.columnShiireKojo2IranKbn = New DataColumn("ShiireKojo2IranKbn", GetType(Boolean), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnShiireKojo2IranKbn)
            Me.columnShiireKojo2Roran = New DataColumn("ShiireKojo2Roran", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnShiireKojo2Roran)
            Me.columnShiireKojo2RoranKbn = New DataColumn("ShiireKojo2RoranKbn", GetType(Boolean), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnShiireKojo2RoranKbn)
            Me.columnShiireKojo2Kazeishiire = New DataColumn("ShiireKojo2Kazeishiire", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnShiireKojo2Kazeishiire)
            Me.columnShiireKojo3Iran = New DataColumn("ShiireKojo3Iran", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnShiireKojo3Iran)
            Me.columnShiireKojo3Roran = New DataColumn("ShiireKojo3Roran", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnShiireKojo3Roran)
            Me.columnShiireKojo3Kazeishiire = New DataColumn("ShiireKojo3Kazeishiire", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnShiireKojo3Kazeishiire)
            Me.columnShiireKojo4Iran = New DataColumn("ShiireKojo4Iran", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnShiireKojo4Iran)
            Me.columnShiireKojo4Roran = New DataColumn("ShiireKojo4Roran", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnShiireKojo4Roran)
            Me.columnShiireKojo4Kazeishiire = New DataColumn("ShiireKojo4Kazeishiire", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnShiireKojo4Kazeishiire)
            Me.columnShiireKojo5Iran = New DataColumn("ShiireKojo5Iran", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnShiireKojo5Iran)
            Me.columnShiireKojo5IranKbn = New DataColumn("ShiireKojo5IranKbn", GetType(Boolean), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnShiireKojo5IranKbn)
            Me.columnShiireKojo5Roran = New DataColumn("ShiireKojo5Roran", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnShiireKojo5Roran)
            Me.columnShiireKojo5RoranKbn = New DataColumn("ShiireKojo5RoranKbn", GetType(Boolean), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnShiireKojo5RoranKbn)
            Me.columnShiireKojo5Kazeishiire = New DataColumn("ShiireKojo5Kazeishiire", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnShiireKojo5Kazeishiire)
            Me.columnShiireKojo6Iran = New DataColumn("ShiireKojo6Iran", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnShiireKojo6Iran)
            Me.columnShiireKojo6Roran = New DataColumn("ShiireKojo6Roran", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnShiireKojo6Roran)
            Me.columnShiireKojo6Kazeishiire = New DataColumn("ShiireKojo6Kazeishiire", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnShiireKojo6Kazeishiire)
            Me.columnShiireKojo7Iran = New DataColumn("ShiireKojo7Iran", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnShiireKojo7Iran)
            Me.columnShiireKojo7Roran = New DataColumn("ShiireKojo7Roran", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnShiireKojo7Roran)
            Me.columnShiireKojo7Kazeishiire = New DataColumn("ShiireKojo7Kazeishiire", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnShiireKojo7Kazeishiire)
            Me.columnShiireKojoShotokuName = New DataColumn("ShiireKojoShotokuName", GetType(String), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnShiireKojoShotokuName)
            Me.columnShiireKojo8Iran = New DataColumn("ShiireKojo8Iran", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnShiireKojo8Iran)
            Me.columnShiireKojo8Roran = New DataColumn("ShiireKojo8Roran", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnShiireKojo8Roran)
            Me.columnShiireKojo8Kazeishiire = New DataColumn("ShiireKojo8Kazeishiire", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnShiireKojo8Kazeishiire)
            Me.columnShiireKojo9Iran = New DataColumn("ShiireKojo9Iran", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnShiireKojo9Iran)
            Me.columnShiireKojo9Roran = New DataColumn("ShiireKojo9Roran", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnShiireKojo9Roran)
            Me.columnShiireKojo9Kazeishiire = New DataColumn("ShiireKojo9Kazeishiire", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnShiireKojo9Kazeishiire)
            Me.columnShiireKojo10Iran = New DataColumn("ShiireKojo10Iran", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnShiireKojo10Iran)
            Me.columnShiireKojo10Roran = New DataColumn("ShiireKojo10Roran", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnShiireKojo10Roran)
            Me.columnShiireKojo10Kazeishiire = New DataColumn("ShiireKojo10Kazeishiire", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnShiireKojo10Kazeishiire)
            Me.columnShiireKojo11Iran = New DataColumn("ShiireKojo11Iran", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnShiireKojo11Iran)
            Me.columnShiireKojo11Roran = New DataColumn("ShiireKojo11Roran", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnShiireKojo11Roran)
            Me.columnShiireKojo11Kazeishiire = New DataColumn("ShiireKojo11Kazeishiire", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnShiireKojo11Kazeishiire)
            Me.columnShiireKojo12Kazeishiire = New DataColumn("ShiireKojo12Kazeishiire", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnShiireKojo12Kazeishiire)
            Me.columnShiireKojo13Kazeishiire = New DataColumn("ShiireKojo13Kazeishiire", GetType(Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnShiireKojo13Kazeishiire)
            Me.columnKoteiShisanKbn = New DataColumn("KoteiShisanKbn", GetType(Boolean), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnKoteiShisanKbn)
            Me.columnShiireKinKbn = New DataColumn("ShiireKinKbn", GetType(Boolean), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnShiireKinKbn)
            Me.columnOtherKbn = New DataColumn("OtherKbn", GetType(Boolean), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnOtherKbn)
            Me.columnOther = New DataColumn("Other", GetType(String), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnOther)
            Me.columnTokushuJijo = New DataColumn("TokushuJijo", GetType(String), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnTokushuJijo)
            ' GetType(System.Byte()) makes this a byte array column. The RowVersion property reads
            ' it with a direct CType rather than one of the imported helpers.
            Me.columnRowVersion = New DataColumn("RowVersion", GetType(System.Byte()), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New DataColumn("LastUpdateUserID", GetType(String), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnLastUpdateUserID)
            ' Date column, read back in the row class through CDate.
            Me.columnLastUpdateTime = New DataColumn("LastUpdateTime", GetType(Date), Nothing, MappingType.Element)
            Me.Columns.Add(Me.columnLastUpdateTime)
            ' The third argument, True, makes this unique constraint the table's primary key. It
            ' both rejects duplicate JimushoID and NaibuID pairs and enables Rows.Find. Example:
            ' rows ("A01", 1) and ("A01", 2) may coexist, but a second ("A01", 1) throws
            ' ConstraintException while constraints are enforced.
            Me.Constraints.Add(New UniqueConstraint("ShzShiireKojoDataKey1", New DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, True))
            ' Only the two key columns reject DBNull. That is why the row class has IsNull and
            ' SetNull methods for every other column but none for these two.
            Me.columnJimushoID.AllowDBNull = False
            Me.columnNaibuID.AllowDBNull = False
        End Sub

        ''' <summary>
        ''' Creates a detached row with this table's schema. The row joins the table only through
        ''' AddT_ShzShiireKojoRow or Rows.Add, and until then its key cells are DBNull.
        ''' </summary>
        Public Function NewT_ShzShiireKojoRow() As T_ShzShiireKojoRow
            Return CType(Me.NewRow, T_ShzShiireKojoRow)
        End Function

        ''' <summary>
        ''' Makes every row built by NewRow a T_ShzShiireKojoRow. This is what lets the casts in
        ''' Item, NewT_ShzShiireKojoRow, AddT_ShzShiireKojoRow and the event overrides succeed.
        ''' </summary>
        Protected Overloads Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New T_ShzShiireKojoRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row type this table uses, which it needs when it creates
        ''' arrays of rows.
        ''' </summary>
        Protected Overloads Overrides Function GetRowType() As System.Type
            Return GetType(T_ShzShiireKojoRow)
        End Function

        ''' <summary>
        ''' The base method runs first, so handlers on the plain RowChanged event see the change
        ''' before the typed T_ShzShiireKojoRowChanged handlers do. The typed event and its argument
        ''' object are created only when at least one typed handler is attached.
        ''' </summary>
        Protected Overloads Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T_ShzShiireKojoRowChangedEvent) Is Nothing) Then
                RaiseEvent T_ShzShiireKojoRowChanged(Me, New T_ShzShiireKojoRowChangeEvent(CType(e.Row, T_ShzShiireKojoRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Same order as OnRowChanged: the base RowChanging event first, then the typed event. An
        ''' exception from either handler propagates and prevents the change.
        ''' </summary>
        Protected Overloads Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T_ShzShiireKojoRowChangingEvent) Is Nothing) Then
                RaiseEvent T_ShzShiireKojoRowChanging(Me, New T_ShzShiireKojoRowChangeEvent(CType(e.Row, T_ShzShiireKojoRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' The typed Deleted event follows the base one. Handlers receive a row whose state is
        ''' already Deleted.
        ''' </summary>
        Protected Overloads Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T_ShzShiireKojoRowDeletedEvent) Is Nothing) Then
                RaiseEvent T_ShzShiireKojoRowDeleted(Me, New T_ShzShiireKojoRowChangeEvent(CType(e.Row, T_ShzShiireKojoRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' The typed Deleting event follows the base one, still before the row state changes, so
        ''' handlers here can read the values being deleted.
        ''' </summary>
        Protected Overloads Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_ShzShiireKojoRowDeletingEvent) Is Nothing) Then
                RaiseEvent T_ShzShiireKojoRowDeleting(Me, New T_ShzShiireKojoRowChangeEvent(CType(e.Row, T_ShzShiireKojoRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove deletes the row and accepts the deletion at once. Unlike calling Delete on
        ''' the row, it leaves no row marked Deleted behind for a later update to act on.
        ''' </summary>
        Public Sub RemoveT_ShzShiireKojoRow(ByVal row As T_ShzShiireKojoRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    ''' <summary>
    ''' Typed row for T_ShzShiireKojo. Each column is exposed twice: an N-prefixed Object property
    ''' that reads and writes the raw cell, DBNull included, and a typed property that converts the
    ''' cell. All cell access goes by column name through the typed table's cached DataColumn
    ''' fields.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class T_ShzShiireKojoRow
        Inherits DataRow

        ''' <summary>
        ''' Set once in the constructor from Me.Table. Every accessor goes through it, so the
        ''' table's column fields must already be bound when any accessor runs.
        ''' </summary>
        Private tableT_ShzShiireKojo As T_ShzShiireKojoDataTable

        ''' <summary>
        ''' Only the table's NewRowFromBuilder calls this, with the builder supplied by the base
        ''' class. The row's Table is already set when MyBase.New returns, which is why the cast to
        ''' the typed table works here.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_ShzShiireKojo = CType(Me.Table, T_ShzShiireKojoDataTable)
        End Sub

        ''' <summary>
        ''' Raw access to the first key cell. On a new detached row it returns DBNull.Value until a
        ''' value is set. Once the row is in the table, assigning DBNull here is rejected because
        ''' the column does not allow nulls.
        ''' </summary>
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.JimushoIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.JimushoIDColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Typed read of the key through NStr, without the Try block the other typed getters have,
        ''' so whatever NStr raises reaches the caller unwrapped. The setter stores the String as
        ''' given.
        ''' </summary>
        Public Property JimushoID() As String
            Get
                Return NStr(Me(Me.tableT_ShzShiireKojo.JimushoIDColumn.ColumnName))
            End Get
            Set(ByVal Value As String)
                Me(Me.tableT_ShzShiireKojo.JimushoIDColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to the second key cell, with the same null rule as NJimushoID.
        ''' </summary>
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.NaibuIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.NaibuIDColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Reads the key through NInt, again without wrapping exceptions. The setter stores the
        ''' Integer boxed in the cell.
        ''' </summary>
        Public Property NaibuID() As Integer
            Get
                Return NInt(Me(Me.tableT_ShzShiireKojo.NaibuIDColumn.ColumnName))
            End Get
            Set(ByVal Value As Integer)
                Me(Me.tableT_ShzShiireKojo.NaibuIDColumn.ColumnName) = Value
            End Set
        End Property


        ''' <summary>
        ''' The N properties are the direct way to test or store DBNull: comparing NShiireKojo1Iran
        ''' with DBNull.Value, or assigning DBNull.Value to it, does the same as
        ''' IsShiireKojo1IranNull and SetShiireKojo1IranNull.
        ''' </summary>
        Public Property NShiireKojo1Iran() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.ShiireKojo1IranColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo1IranColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' The cell is passed to NDec, and an InvalidCastException from that conversion is rethrown
        ''' as StrongTypingException with the original as the inner exception. Every typed getter
        ''' uses the same message, so only the property in the stack trace shows which column
        ''' failed. The setter always stores a value; clearing the cell takes
        ''' SetShiireKojo1IranNull.
        ''' </summary>
        Public Property ShiireKojo1Iran() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableT_ShzShiireKojo.ShiireKojo1IranColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo1IranColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NShiireKojo1IranKbn() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.ShiireKojo1IranKbnColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo1IranKbnColumn.ColumnName) = Value
            End Set
        End Property


        ''' <summary>
        ''' Boolean counterpart at index 3, converted by NBool, with the same wrapping of
        ''' InvalidCastException.
        ''' </summary>
        Public Property ShiireKojo1IranKbn() As Boolean
            Get
                Try
                    Return NBool(Me(Me.tableT_ShzShiireKojo.ShiireKojo1IranKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo1IranKbnColumn.ColumnName) = Value
            End Set
        End Property


        Public Property NShiireKojo1Roran() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.ShiireKojo1RoranColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo1RoranColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal at index 4. It follows the same pattern as ShiireKojo1Iran, and its flag
        ''' ShiireKojo1RoranKbn is at index 5.
        ''' </summary>
        Public Property ShiireKojo1Roran() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableT_ShzShiireKojo.ShiireKojo1RoranColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo1RoranColumn.ColumnName) = Value
            End Set
        End Property


        Public Property NShiireKojo1RoranKbn() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.ShiireKojo1RoranKbnColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo1RoranKbnColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Boolean flag at index 5, read through NBool.
        ''' </summary>
        Public Property ShiireKojo1RoranKbn() As Boolean
            Get
                Try
                    Return NBool(Me(Me.tableT_ShzShiireKojo.ShiireKojo1RoranKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo1RoranKbnColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NShiireKojo1Kazeishiire() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.ShiireKojo1KazeishiireColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo1KazeishiireColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal at index 6, the last cell of group 1.
        ''' </summary>
        Public Property ShiireKojo1Kazeishiire() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableT_ShzShiireKojo.ShiireKojo1KazeishiireColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo1KazeishiireColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Group 2 begins here, and its raw and typed properties match group 1's, at indexes 7 to
        ''' 11.
        ''' </summary>
        Public Property NShiireKojo2Iran() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.ShiireKojo2IranColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo2IranColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal at index 7, read through NDec.
        ''' </summary>
        Public Property ShiireKojo2Iran() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableT_ShzShiireKojo.ShiireKojo2IranColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo2IranColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NShiireKojo2IranKbn() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.ShiireKojo2IranKbnColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo2IranKbnColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at index 8, the flag that follows ShiireKojo2Iran.
        ''' </summary>
        Public Property ShiireKojo2IranKbn() As Boolean
            Get
                Try
                    Return NBool(Me(Me.tableT_ShzShiireKojo.ShiireKojo2IranKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo2IranKbnColumn.ColumnName) = Value
            End Set
        End Property


        Public Property NShiireKojo2Roran() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.ShiireKojo2RoranColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo2RoranColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal at index 9.
        ''' </summary>
        Public Property ShiireKojo2Roran() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableT_ShzShiireKojo.ShiireKojo2RoranColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo2RoranColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NShiireKojo2RoranKbn() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.ShiireKojo2RoranKbnColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo2RoranKbnColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at index 10, the flag that follows ShiireKojo2Roran.
        ''' </summary>
        Public Property ShiireKojo2RoranKbn() As Boolean
            Get
                Try
                    Return NBool(Me(Me.tableT_ShzShiireKojo.ShiireKojo2RoranKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo2RoranKbnColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NShiireKojo2Kazeishiire() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.ShiireKojo2KazeishiireColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo2KazeishiireColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal at index 11, closing group 2.
        ''' </summary>
        Public Property ShiireKojo2Kazeishiire() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableT_ShzShiireKojo.ShiireKojo2KazeishiireColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo2KazeishiireColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NShiireKojo3Iran() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.ShiireKojo3IranColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo3IranColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Group 3 starts at index 12. Unlike groups 1 and 2, it has no IranKbn or RoranKbn
        ''' properties, so it contributes only three Decimal properties.
        ''' </summary>
        Public Property ShiireKojo3Iran() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableT_ShzShiireKojo.ShiireKojo3IranColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo3IranColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NShiireKojo3Roran() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.ShiireKojo3RoranColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo3RoranColumn.ColumnName) = Value
            End Set
        End Property

        Public Property ShiireKojo3Roran() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableT_ShzShiireKojo.ShiireKojo3RoranColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo3RoranColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NShiireKojo3Kazeishiire() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.ShiireKojo3KazeishiireColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo3KazeishiireColumn.ColumnName) = Value
            End Set
        End Property

        Public Property ShiireKojo3Kazeishiire() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableT_ShzShiireKojo.ShiireKojo3KazeishiireColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo3KazeishiireColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NShiireKojo4Iran() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.ShiireKojo4IranColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo4IranColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Group 4 starts at index 15, with the same three-column layout as group 3.
        ''' </summary>
        Public Property ShiireKojo4Iran() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableT_ShzShiireKojo.ShiireKojo4IranColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo4IranColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NShiireKojo4Roran() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.ShiireKojo4RoranColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo4RoranColumn.ColumnName) = Value
            End Set
        End Property

        Public Property ShiireKojo4Roran() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableT_ShzShiireKojo.ShiireKojo4RoranColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo4RoranColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NShiireKojo4Kazeishiire() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.ShiireKojo4KazeishiireColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo4KazeishiireColumn.ColumnName) = Value
            End Set
        End Property

        Public Property ShiireKojo4Kazeishiire() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableT_ShzShiireKojo.ShiireKojo4KazeishiireColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo4KazeishiireColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NShiireKojo5Iran() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.ShiireKojo5IranColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo5IranColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Group 5 starts at index 18 and returns to the five-column layout of groups 1 and 2, with
        ''' Boolean flags at indexes 19 and 21.
        ''' </summary>
        Public Property ShiireKojo5Iran() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableT_ShzShiireKojo.ShiireKojo5IranColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo5IranColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NShiireKojo5IranKbn() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.ShiireKojo5IranKbnColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo5IranKbnColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at index 19, converted by NBool.
        ''' </summary>
        Public Property ShiireKojo5IranKbn() As Boolean
            Get
                Try
                    Return NBool(Me(Me.tableT_ShzShiireKojo.ShiireKojo5IranKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo5IranKbnColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NShiireKojo5Roran() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.ShiireKojo5RoranColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo5RoranColumn.ColumnName) = Value
            End Set
        End Property

        Public Property ShiireKojo5Roran() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableT_ShzShiireKojo.ShiireKojo5RoranColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo5RoranColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NShiireKojo5RoranKbn() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.ShiireKojo5RoranKbnColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo5RoranKbnColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at index 21, the last flag among the numbered groups.
        ''' </summary>
        Public Property ShiireKojo5RoranKbn() As Boolean
            Get
                Try
                    Return NBool(Me(Me.tableT_ShzShiireKojo.ShiireKojo5RoranKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo5RoranKbnColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NShiireKojo5Kazeishiire() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.ShiireKojo5KazeishiireColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo5KazeishiireColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal at index 22, closing group 5.
        ''' </summary>
        Public Property ShiireKojo5Kazeishiire() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableT_ShzShiireKojo.ShiireKojo5KazeishiireColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo5KazeishiireColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NShiireKojo6Iran() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.ShiireKojo6IranColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo6IranColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Group 6 starts at index 23 with the three-column layout.
        ''' </summary>
        Public Property ShiireKojo6Iran() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableT_ShzShiireKojo.ShiireKojo6IranColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo6IranColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NShiireKojo6Roran() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.ShiireKojo6RoranColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo6RoranColumn.ColumnName) = Value
            End Set
        End Property

        Public Property ShiireKojo6Roran() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableT_ShzShiireKojo.ShiireKojo6RoranColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo6RoranColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NShiireKojo6Kazeishiire() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.ShiireKojo6KazeishiireColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo6KazeishiireColumn.ColumnName) = Value
            End Set
        End Property

        Public Property ShiireKojo6Kazeishiire() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableT_ShzShiireKojo.ShiireKojo6KazeishiireColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo6KazeishiireColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NShiireKojo7Iran() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.ShiireKojo7IranColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo7IranColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Group 7 starts at index 26, and its Kazeishiire cell at index 28 is followed by the
        ''' String column.
        ''' </summary>
        Public Property ShiireKojo7Iran() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableT_ShzShiireKojo.ShiireKojo7IranColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo7IranColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NShiireKojo7Roran() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.ShiireKojo7RoranColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo7RoranColumn.ColumnName) = Value
            End Set
        End Property

        Public Property ShiireKojo7Roran() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableT_ShzShiireKojo.ShiireKojo7RoranColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo7RoranColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NShiireKojo7Kazeishiire() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.ShiireKojo7KazeishiireColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo7KazeishiireColumn.ColumnName) = Value
            End Set
        End Property

        Public Property ShiireKojo7Kazeishiire() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableT_ShzShiireKojo.ShiireKojo7KazeishiireColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo7KazeishiireColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Raw access to the String column at index 29. Because it is an Object, it can hold
        ''' DBNull.Value, which the String setter below cannot express.
        ''' </summary>
        Public Property NShiireKojoShotokuName() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.ShiireKojoShotokuNameColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.ShiireKojoShotokuNameColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' The String getter is wrapped in a Try like the numeric ones and converts through NStr,
        ''' the same helper JimushoID uses.
        ''' </summary>
        Public Property ShiireKojoShotokuName() As String
            Get
                Try
                    Return NStr(Me(Me.tableT_ShzShiireKojo.ShiireKojoShotokuNameColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableT_ShzShiireKojo.ShiireKojoShotokuNameColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NShiireKojo8Iran() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.ShiireKojo8IranColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo8IranColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Group 8 starts at index 30. From here on, each index is one higher than its position
        ''' among the numbered groups would suggest, because of the String column at 29.
        ''' </summary>
        Public Property ShiireKojo8Iran() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableT_ShzShiireKojo.ShiireKojo8IranColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo8IranColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NShiireKojo8Roran() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.ShiireKojo8RoranColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo8RoranColumn.ColumnName) = Value
            End Set
        End Property

        Public Property ShiireKojo8Roran() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableT_ShzShiireKojo.ShiireKojo8RoranColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo8RoranColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NShiireKojo8Kazeishiire() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.ShiireKojo8KazeishiireColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo8KazeishiireColumn.ColumnName) = Value
            End Set
        End Property

        Public Property ShiireKojo8Kazeishiire() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableT_ShzShiireKojo.ShiireKojo8KazeishiireColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo8KazeishiireColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NShiireKojo9Iran() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.ShiireKojo9IranColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo9IranColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Group 9 starts at index 33.
        ''' </summary>
        Public Property ShiireKojo9Iran() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableT_ShzShiireKojo.ShiireKojo9IranColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo9IranColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NShiireKojo9Roran() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.ShiireKojo9RoranColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo9RoranColumn.ColumnName) = Value
            End Set
        End Property

        Public Property ShiireKojo9Roran() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableT_ShzShiireKojo.ShiireKojo9RoranColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo9RoranColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NShiireKojo9Kazeishiire() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.ShiireKojo9KazeishiireColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo9KazeishiireColumn.ColumnName) = Value
            End Set
        End Property

        Public Property ShiireKojo9Kazeishiire() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableT_ShzShiireKojo.ShiireKojo9KazeishiireColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo9KazeishiireColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NShiireKojo10Iran() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.ShiireKojo10IranColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo10IranColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Group 10 starts at index 36.
        ''' </summary>
        Public Property ShiireKojo10Iran() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableT_ShzShiireKojo.ShiireKojo10IranColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo10IranColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NShiireKojo10Roran() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.ShiireKojo10RoranColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo10RoranColumn.ColumnName) = Value
            End Set
        End Property

        Public Property ShiireKojo10Roran() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableT_ShzShiireKojo.ShiireKojo10RoranColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo10RoranColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NShiireKojo10Kazeishiire() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.ShiireKojo10KazeishiireColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo10KazeishiireColumn.ColumnName) = Value
            End Set
        End Property

        Public Property ShiireKojo10Kazeishiire() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableT_ShzShiireKojo.ShiireKojo10KazeishiireColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo10KazeishiireColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NShiireKojo11Iran() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.ShiireKojo11IranColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo11IranColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Group 11 starts at index 39, the last group with Iran and Roran amounts.
        ''' </summary>
        Public Property ShiireKojo11Iran() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableT_ShzShiireKojo.ShiireKojo11IranColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo11IranColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NShiireKojo11Roran() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.ShiireKojo11RoranColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo11RoranColumn.ColumnName) = Value
            End Set
        End Property

        Public Property ShiireKojo11Roran() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableT_ShzShiireKojo.ShiireKojo11RoranColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo11RoranColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NShiireKojo11Kazeishiire() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.ShiireKojo11KazeishiireColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo11KazeishiireColumn.ColumnName) = Value
            End Set
        End Property

        Public Property ShiireKojo11Kazeishiire() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableT_ShzShiireKojo.ShiireKojo11KazeishiireColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo11KazeishiireColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NShiireKojo12Kazeishiire() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.ShiireKojo12KazeishiireColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo12KazeishiireColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal at index 42. Group 12 has only this property and its Is/Set pair.
        ''' </summary>
        Public Property ShiireKojo12Kazeishiire() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableT_ShzShiireKojo.ShiireKojo12KazeishiireColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo12KazeishiireColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NShiireKojo13Kazeishiire() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.ShiireKojo13KazeishiireColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo13KazeishiireColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Decimal at index 43, the last numbered column, also without Iran or Roran siblings.
        ''' </summary>
        Public Property ShiireKojo13Kazeishiire() As Decimal
            Get
                Try
                    Return NDec(Me(Me.tableT_ShzShiireKojo.ShiireKojo13KazeishiireColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Decimal)
                Me(Me.tableT_ShzShiireKojo.ShiireKojo13KazeishiireColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NKoteiShisanKbn() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.KoteiShisanKbnColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.KoteiShisanKbnColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at index 44 read through NBool. Like the other flags, its setter can only store
        ''' True or False; DBNull needs SetKoteiShisanKbnNull or NKoteiShisanKbn.
        ''' </summary>
        Public Property KoteiShisanKbn() As Boolean
            Get
                Try
                    Return NBool(Me(Me.tableT_ShzShiireKojo.KoteiShisanKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableT_ShzShiireKojo.KoteiShisanKbnColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NShiireKinKbn() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.ShiireKinKbnColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.ShiireKinKbnColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at index 45.
        ''' </summary>
        Public Property ShiireKinKbn() As Boolean
            Get
                Try
                    Return NBool(Me(Me.tableT_ShzShiireKojo.ShiireKinKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableT_ShzShiireKojo.ShiireKinKbnColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NOtherKbn() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.OtherKbnColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.OtherKbnColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Boolean at index 46. It is independent of the Other text at index 47.
        ''' </summary>
        Public Property OtherKbn() As Boolean
            Get
                Try
                    Return NBool(Me(Me.tableT_ShzShiireKojo.OtherKbnColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Boolean)
                Me(Me.tableT_ShzShiireKojo.OtherKbnColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NOther() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.OtherColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.OtherColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' String at index 47, read through NStr inside the same Try wrapper.
        ''' </summary>
        Public Property Other() As String
            Get
                Try
                    Return NStr(Me(Me.tableT_ShzShiireKojo.OtherColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableT_ShzShiireKojo.OtherColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NTokushuJijo() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.TokushuJijoColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.TokushuJijoColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' String at index 48.
        ''' </summary>
        Public Property TokushuJijo() As String
            Get
                Try
                    Return NStr(Me(Me.tableT_ShzShiireKojo.TokushuJijoColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableT_ShzShiireKojo.TokushuJijoColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.RowVersionColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.RowVersionColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' Uses a direct CType to Byte() instead of a helper. A DBNull cell cannot be converted,
        ''' and the resulting InvalidCastException surfaces as StrongTypingException, so on a new
        ''' row check IsRowVersionNull before reading.
        ''' </summary>
        Public Property RowVersion() As Byte()
            Get
                Try
                    Return CType(Me(Me.tableT_ShzShiireKojo.RowVersionColumn.ColumnName), Byte())
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Byte())
                Me(Me.tableT_ShzShiireKojo.RowVersionColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.LastUpdateUserIDColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' String at index 50, read through NStr.
        ''' </summary>
        Public Property LastUpdateUserID() As String
            Get
                Try
                    Return NStr(Me(Me.tableT_ShzShiireKojo.LastUpdateUserIDColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As String)
                Me(Me.tableT_ShzShiireKojo.LastUpdateUserIDColumn.ColumnName) = Value
            End Set
        End Property

        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_ShzShiireKojo.LastUpdateTimeColumn.ColumnName)
            End Get
            Set(ByVal Value As Object)
                Me(Me.tableT_ShzShiireKojo.LastUpdateTimeColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' CDate fails on a DBNull cell with InvalidCastException, which is rewrapped as
        ''' StrongTypingException. For a cell holding a Date, CDate just unboxes the value.
        ''' </summary>
        Public Property LastUpdateTime() As Date
            Get
                Try
                    Return CDate(Me(Me.tableT_ShzShiireKojo.LastUpdateTimeColumn.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal Value As Date)
                Me(Me.tableT_ShzShiireKojo.LastUpdateTimeColumn.ColumnName) = Value
            End Set
        End Property

        ''' <summary>
        ''' IsNull by column name tests the cell's current value for DBNull. Every pair below
        ''' follows this pattern for one nullable column, in the same order as the properties.
        ''' </summary>
        Public Function IsShiireKojo1IranNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.ShiireKojo1IranColumn.ColumnName)
        End Function

        ''' <summary>
        ''' Writes Convert.DBNull, which is DBNull.Value. On a row that is in the table, this raises
        ''' the RowChanging and RowChanged events, and with them the typed events, like any other
        ''' assignment.
        ''' </summary>
        Public Sub SetShiireKojo1IranNull()
            Me(Me.tableT_ShzShiireKojo.ShiireKojo1IranColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo1IranKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.ShiireKojo1IranKbnColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo1IranKbnNull()
            Me(Me.tableT_ShzShiireKojo.ShiireKojo1IranKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo1RoranNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.ShiireKojo1RoranColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo1RoranNull()
            Me(Me.tableT_ShzShiireKojo.ShiireKojo1RoranColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo1RoranKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.ShiireKojo1RoranKbnColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo1RoranKbnNull()
            Me(Me.tableT_ShzShiireKojo.ShiireKojo1RoranKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo1KazeishiireNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.ShiireKojo1KazeishiireColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo1KazeishiireNull()
            Me(Me.tableT_ShzShiireKojo.ShiireKojo1KazeishiireColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Group 2 pairs, covering indexes 7 to 11.
        ''' </summary>
        Public Function IsShiireKojo2IranNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.ShiireKojo2IranColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo2IranNull()
            Me(Me.tableT_ShzShiireKojo.ShiireKojo2IranColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo2IranKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.ShiireKojo2IranKbnColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo2IranKbnNull()
            Me(Me.tableT_ShzShiireKojo.ShiireKojo2IranKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo2RoranNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.ShiireKojo2RoranColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo2RoranNull()
            Me(Me.tableT_ShzShiireKojo.ShiireKojo2RoranColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo2RoranKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.ShiireKojo2RoranKbnColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo2RoranKbnNull()
            Me(Me.tableT_ShzShiireKojo.ShiireKojo2RoranKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo2KazeishiireNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.ShiireKojo2KazeishiireColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo2KazeishiireNull()
            Me(Me.tableT_ShzShiireKojo.ShiireKojo2KazeishiireColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Group 3 has three pairs, because it has no Kbn columns.
        ''' </summary>
        Public Function IsShiireKojo3IranNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.ShiireKojo3IranColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo3IranNull()
            Me(Me.tableT_ShzShiireKojo.ShiireKojo3IranColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo3RoranNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.ShiireKojo3RoranColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo3RoranNull()
            Me(Me.tableT_ShzShiireKojo.ShiireKojo3RoranColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo3KazeishiireNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.ShiireKojo3KazeishiireColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo3KazeishiireNull()
            Me(Me.tableT_ShzShiireKojo.ShiireKojo3KazeishiireColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo4IranNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.ShiireKojo4IranColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo4IranNull()
            Me(Me.tableT_ShzShiireKojo.ShiireKojo4IranColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo4RoranNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.ShiireKojo4RoranColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo4RoranNull()
            Me(Me.tableT_ShzShiireKojo.ShiireKojo4RoranColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo4KazeishiireNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.ShiireKojo4KazeishiireColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo4KazeishiireNull()
            Me(Me.tableT_ShzShiireKojo.ShiireKojo4KazeishiireColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Group 5 has five pairs, including the two flags at indexes 19 and 21.
        ''' </summary>
        Public Function IsShiireKojo5IranNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.ShiireKojo5IranColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo5IranNull()
            Me(Me.tableT_ShzShiireKojo.ShiireKojo5IranColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo5IranKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.ShiireKojo5IranKbnColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo5IranKbnNull()
            Me(Me.tableT_ShzShiireKojo.ShiireKojo5IranKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo5RoranNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.ShiireKojo5RoranColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo5RoranNull()
            Me(Me.tableT_ShzShiireKojo.ShiireKojo5RoranColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo5RoranKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.ShiireKojo5RoranKbnColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo5RoranKbnNull()
            Me(Me.tableT_ShzShiireKojo.ShiireKojo5RoranKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo5KazeishiireNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.ShiireKojo5KazeishiireColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo5KazeishiireNull()
            Me(Me.tableT_ShzShiireKojo.ShiireKojo5KazeishiireColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo6IranNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.ShiireKojo6IranColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo6IranNull()
            Me(Me.tableT_ShzShiireKojo.ShiireKojo6IranColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo6RoranNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.ShiireKojo6RoranColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo6RoranNull()
            Me(Me.tableT_ShzShiireKojo.ShiireKojo6RoranColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo6KazeishiireNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.ShiireKojo6KazeishiireColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo6KazeishiireNull()
            Me(Me.tableT_ShzShiireKojo.ShiireKojo6KazeishiireColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo7IranNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.ShiireKojo7IranColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo7IranNull()
            Me(Me.tableT_ShzShiireKojo.ShiireKojo7IranColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo7RoranNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.ShiireKojo7RoranColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo7RoranNull()
            Me(Me.tableT_ShzShiireKojo.ShiireKojo7RoranColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo7KazeishiireNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.ShiireKojo7KazeishiireColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo7KazeishiireNull()
            Me(Me.tableT_ShzShiireKojo.ShiireKojo7KazeishiireColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Pair for the String column at index 29. SetShiireKojoShotokuNameNull stores DBNull,
        ''' which is distinct from an empty string.
        ''' </summary>
        Public Function IsShiireKojoShotokuNameNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.ShiireKojoShotokuNameColumn.ColumnName)
        End Function

        Public Sub SetShiireKojoShotokuNameNull()
            Me(Me.tableT_ShzShiireKojo.ShiireKojoShotokuNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo8IranNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.ShiireKojo8IranColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo8IranNull()
            Me(Me.tableT_ShzShiireKojo.ShiireKojo8IranColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo8RoranNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.ShiireKojo8RoranColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo8RoranNull()
            Me(Me.tableT_ShzShiireKojo.ShiireKojo8RoranColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo8KazeishiireNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.ShiireKojo8KazeishiireColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo8KazeishiireNull()
            Me(Me.tableT_ShzShiireKojo.ShiireKojo8KazeishiireColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo9IranNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.ShiireKojo9IranColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo9IranNull()
            Me(Me.tableT_ShzShiireKojo.ShiireKojo9IranColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo9RoranNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.ShiireKojo9RoranColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo9RoranNull()
            Me(Me.tableT_ShzShiireKojo.ShiireKojo9RoranColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo9KazeishiireNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.ShiireKojo9KazeishiireColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo9KazeishiireNull()
            Me(Me.tableT_ShzShiireKojo.ShiireKojo9KazeishiireColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo10IranNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.ShiireKojo10IranColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo10IranNull()
            Me(Me.tableT_ShzShiireKojo.ShiireKojo10IranColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo10RoranNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.ShiireKojo10RoranColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo10RoranNull()
            Me(Me.tableT_ShzShiireKojo.ShiireKojo10RoranColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo10KazeishiireNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.ShiireKojo10KazeishiireColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo10KazeishiireNull()
            Me(Me.tableT_ShzShiireKojo.ShiireKojo10KazeishiireColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo11IranNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.ShiireKojo11IranColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo11IranNull()
            Me(Me.tableT_ShzShiireKojo.ShiireKojo11IranColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo11RoranNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.ShiireKojo11RoranColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo11RoranNull()
            Me(Me.tableT_ShzShiireKojo.ShiireKojo11RoranColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo11KazeishiireNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.ShiireKojo11KazeishiireColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo11KazeishiireNull()
            Me(Me.tableT_ShzShiireKojo.ShiireKojo11KazeishiireColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Groups 12 and 13 have only Kazeishiire pairs.
        ''' </summary>
        Public Function IsShiireKojo12KazeishiireNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.ShiireKojo12KazeishiireColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo12KazeishiireNull()
            Me(Me.tableT_ShzShiireKojo.ShiireKojo12KazeishiireColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKojo13KazeishiireNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.ShiireKojo13KazeishiireColumn.ColumnName)
        End Function

        Public Sub SetShiireKojo13KazeishiireNull()
            Me(Me.tableT_ShzShiireKojo.ShiireKojo13KazeishiireColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The three flag columns each have a pair, so a flag can be True, False or DBNull.
        ''' </summary>
        Public Function IsKoteiShisanKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.KoteiShisanKbnColumn.ColumnName)
        End Function

        Public Sub SetKoteiShisanKbnNull()
            Me(Me.tableT_ShzShiireKojo.KoteiShisanKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsShiireKinKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.ShiireKinKbnColumn.ColumnName)
        End Function

        Public Sub SetShiireKinKbnNull()
            Me(Me.tableT_ShzShiireKojo.ShiireKinKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsOtherKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.OtherKbnColumn.ColumnName)
        End Function

        Public Sub SetOtherKbnNull()
            Me(Me.tableT_ShzShiireKojo.OtherKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsOtherNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.OtherColumn.ColumnName)
        End Function

        Public Sub SetOtherNull()
            Me(Me.tableT_ShzShiireKojo.OtherColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsTokushuJijoNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.TokushuJijoColumn.ColumnName)
        End Function

        Public Sub SetTokushuJijoNull()
            Me(Me.tableT_ShzShiireKojo.TokushuJijoColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' IsRowVersionNull is the check to make before reading RowVersion, whose getter cannot
        ''' convert DBNull.
        ''' </summary>
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.RowVersionColumn.ColumnName)
        End Function

        Public Sub SetRowVersionNull()
            Me(Me.tableT_ShzShiireKojo.RowVersionColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.LastUpdateUserIDColumn.ColumnName)
        End Function

        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableT_ShzShiireKojo.LastUpdateUserIDColumn.ColumnName) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The LastUpdateTime pair closes the row class. Reading LastUpdateTime on a row where this
        ''' returns True ends in StrongTypingException.
        ''' </summary>
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzShiireKojo.LastUpdateTimeColumn.ColumnName)
        End Function

        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableT_ShzShiireKojo.LastUpdateTimeColumn.ColumnName) = System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event argument class for the four typed row events. It holds the row and action given at
    ''' construction and exposes both read-only.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class T_ShzShiireKojoRowChangeEvent
        Inherits EventArgs

        Private eventRow As T_ShzShiireKojoRow

        Private eventAction As DataRowAction

        ''' <summary>
        ''' The OnRow overrides of the table pass e.Row, cast to the typed row, and e.Action
        ''' unchanged.
        ''' </summary>
        Public Sub New(ByVal row As T_ShzShiireKojoRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As T_ShzShiireKojoRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' The DataRowAction reported by the base event, such as Add, Change or Delete.
        ''' </summary>
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Delegate type shared by all four typed row events. The sender is the
    ''' T_ShzShiireKojoDataTable that raised the event.
    ''' </summary>
    Public Delegate Sub T_ShzShiireKojoRowChangeEventHandler(ByVal sender As Object, ByVal e As T_ShzShiireKojoRowChangeEvent)

#End Region

#Region "Initialize Class "

    ''' <summary>
    ''' The only public route to the typed table. DesignerSerializationVisibility.Content makes a
    ''' designer serialize the table's contents instead of assigning the reference. The value is
    ''' Nothing whenever InitVars found no table by that name.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content), _
    System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property T_ShzShiireKojo() As T_ShzShiireKojoDataTable
        Get
            Return Me.tableT_ShzShiireKojo
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema into a new ShzShiireKojoData. InitVars on the copy then
    ''' points tableT_ShzShiireKojo and its column fields at the copy's own table, so the clone
    ''' shares none of them with the original.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ShzShiireKojoData = CType(MyBase.Clone, ShzShiireKojoData)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Returning False keeps a designer from persisting the Tables property, since InitClass
    ''' rebuilds the schema in code.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as ShouldSerializeTables, for the Relations property. The schema defines no relations.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Reads the DataSet back through its XML serialization path. The reader is loaded into a plain
    ''' DataSet first; then the typed table is added, the DataSet settings are copied, the data is
    ''' merged in and the fields are rebound. Reset runs first and clears existing tables and rows,
    ''' so a read replaces the contents rather than appending to them.
    ''' </summary>
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        Me.Reset()
        Dim ds As New DataSet
        ds.ReadXml(reader)
        ' If the XML has no T_ShzShiireKojo table, the typed table is not recreated. After
        ' InitVars the T_ShzShiireKojo property returns Nothing, while any other tables in the XML
        ' still arrive through Merge.
        If (Not (ds.Tables("T_ShzShiireKojo")) Is Nothing) Then
            ' The copy constructor adds a correctly named table with no columns. The Merge below
            ' supplies its columns and rows.
            Me.Tables.Add(New T_ShzShiireKojoDataTable(ds.Tables("T_ShzShiireKojo")))
        End If
        ' The DataSet-level settings are taken from the XML before merging, so the merged data
        ' follows the incoming culture, case rule and constraint setting.
        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        ' preserveChanges False together with MissingSchemaAction.Add means source columns missing
        ' from the typed table are added. This is how the empty typed table gets its columns,
        ' along with any extra columns the XML carries.
        Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
        ' Must come after Merge, because only then do the columns the fields bind to exist.
        Me.InitVars()
    End Sub

    ''' <summary>
    ''' Writes this DataSet's schema into an in-memory stream and parses it back as an XmlSchema,
    ''' for the XML serialization path.
    ''' </summary>
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As New System.IO.MemoryStream
        Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds the stream, since the writer left the position at the end and reading from there
        ' would find no schema.
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function

    ''' <summary>
    ''' Rebinds the cached table field by name and, if the table exists, its column fields. It is
    ''' the common last step after Clone, XML reading, deserialization and a removal from Tables or
    ''' Relations. A table with this name that is not a T_ShzShiireKojoDataTable would make the
    ''' CType throw InvalidCastException.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.tableT_ShzShiireKojo = CType(Me.Tables("T_ShzShiireKojo"), T_ShzShiireKojoDataTable)
        ' When the table is missing, the field stays Nothing and no exception is raised here.
        If (Not (Me.tableT_ShzShiireKojo) Is Nothing) Then
            Me.tableT_ShzShiireKojo.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Initial schema of a new instance: a fixed culture, case-insensitive comparisons, constraints
    ''' enforced so the key is checked on each Add, and the single typed table created and added.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = TypeDataSetId
        Me.Prefix = ""
        ' A fixed en-US culture makes the table's sorting and string comparison independent of the
        ' machine's culture. Example: with CaseSensitive False, the key values "a01" and "A01"
        ' count as the same, so two rows differing only in that case with equal NaibuID collide on
        ' ShzShiireKojoDataKey1.
        Me.Locale = New System.Globalization.CultureInfo("en-US")
        Me.CaseSensitive = False
        Me.EnforceConstraints = True
        Me.tableT_ShzShiireKojo = New T_ShzShiireKojoDataTable()
        Me.Tables.Add(Me.tableT_ShzShiireKojo)
    End Sub

    ''' <summary>
    ''' Designers look up a method with this naming pattern. Returning False keeps the
    ''' T_ShzShiireKojo property from being persisted.
    ''' </summary>
    Private Function ShouldSerializeT_ShzShiireKojo() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Attached to both Tables.CollectionChanged and Relations.CollectionChanged in the
    ''' constructors. Only a Remove action triggers InitVars, so after the table is removed the
    ''' cached field becomes Nothing instead of pointing at a detached table. Example:
    ''' Tables.Remove("T_ShzShiireKojo") raises Remove, InitVars finds no table, and
    ''' tableT_ShzShiireKojo is set to Nothing.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If e.Action = System.ComponentModel.CollectionChangeAction.Remove Then
            Me.InitVars()
        End If
    End Sub


#End Region

    ''' <summary>
    ''' InitClass runs before the handlers are attached, so adding the table there does not call
    ''' SchemaChanged. The handlers then stay attached for the lifetime of the instance.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.InitClass()
        Dim schemaChangedDelegate As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedDelegate
        AddHandler Me.Relations.CollectionChanged, schemaChangedDelegate
    End Sub

    ''' <summary>
    ''' Deserialization constructor. It rebuilds the schema stored under "XmlSchema" first, then
    ''' GetSerializationData loads the serialized content into that schema, and only then are the
    ''' SchemaChanged handlers attached. info.GetValue throws SerializationException when there is
    ''' no "XmlSchema" entry.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        ' A Nothing schema falls back to InitClass, which gives the default schema before the data
        ' is read.
        If (Not (strSchema) Is Nothing) Then
            Dim ds As New DataSet
            ' ReadXmlSchema reads structure only, so ds has tables and columns but no rows. The
            ' Merge below therefore brings in columns, not data.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("T_ShzShiireKojo")) Is Nothing) Then
                Me.Tables.Add(New T_ShzShiireKojoDataTable(ds.Tables("T_ShzShiireKojo")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Binds the fields once the merged columns exist, as in ReadXmlSerializable.
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        ' Runs after either schema branch, so the incoming data has columns to land in.
        Me.GetSerializationData(info, context)
        ' The handlers are attached last here too, so the table additions during reconstruction do
        ' not reach SchemaChanged.
        Dim schemaChangedDelegate As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedDelegate
        AddHandler Me.Relations.CollectionChanged, schemaChangedDelegate
    End Sub

End Class
