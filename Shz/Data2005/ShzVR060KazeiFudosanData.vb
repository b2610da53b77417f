' Defines the table and row types of a typed DataSet that holds one row per pair of a string
' JimushoID and an integer NaibuID. Each row also carries numbered groups of Decimal amounts, two
' string name columns, a byte-array RowVersion, and the last-update user and time. InitClass
' builds the columns and the key. The row factory overrides make the DataTable create
' T_ShzVR060KazeiFudosanRow instances, and the row-event overrides re-raise the base events as
' typed ones. Each column gets two row properties: an N-prefixed Object accessor for the raw cell,
' and a typed accessor that converts the cell through the NullReplace helpers. GetTypedTableSchema
' returns the XML schema type for the table and adds the DataSet schema to the caller's schema set
' unless its comparison loop finds a copy already registered there.
Option Strict Off
Option Explicit On

Partial Public Class ShzVR060KazeiFudosanData
    Inherits Global.System.Data.DataSet

    Partial Public Class T_ShzVR060KazeiFudosanDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ShzVR060KazeiFudosanRow)

        ''' <summary>
        ''' Creates the table's columns and registers each one with the base Columns collection. The
        ''' order in which they are added becomes their ordinal order, so code that reads cells by
        ''' index, or relies on XML element order, depends on it. Every column is created with no
        ''' namespace and MappingType.Element, so each is written as a child element in XML. The key
        ''' and null rules at the end must come after all columns exist, because they refer to the
        ''' column fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' JimushoID is the string half of the row key built below. Because CaseSensitive is
            ' set to True, values that differ only in letter case count as different keys.
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            ' NaibuID is the Integer half of the key. For example, the pair ("A01", 3) may appear
            ' only once, while ("A01", 4) and ("a01", 3) are separate rows.
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            ' All the amount columns are Decimal and are grouped by a number and a letter suffix,
            ' but not every group has every letter. Group 1 has A, B, C and F, group 6 has only A
            ' and B, and group 15 has only A, so code that walks suffixes must check that a column
            ' exists before using it.
            Me.columnFudosanKazei1A = New Global.System.Data.DataColumn("FudosanKazei1A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei1A)
            Me.columnFudosanKazei1B = New Global.System.Data.DataColumn("FudosanKazei1B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei1B)
            Me.columnFudosanKazei1C = New Global.System.Data.DataColumn("FudosanKazei1C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei1C)
            Me.columnFudosanKazei1F = New Global.System.Data.DataColumn("FudosanKazei1F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei1F)
            Me.columnFudosanKazei2A = New Global.System.Data.DataColumn("FudosanKazei2A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei2A)
            Me.columnFudosanKazei2B = New Global.System.Data.DataColumn("FudosanKazei2B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei2B)
            Me.columnFudosanKazei2C = New Global.System.Data.DataColumn("FudosanKazei2C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei2C)
            Me.columnFudosanKazei2F = New Global.System.Data.DataColumn("FudosanKazei2F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei2F)
            ' FudosanKazeiName3 is one of only two String columns among the amounts; the other is
            ' FudosanKazeiName12. Each sits just before the Decimal columns of its group.
            Me.columnFudosanKazeiName3 = New Global.System.Data.DataColumn("FudosanKazeiName3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazeiName3)
            Me.columnFudosanKazei3A = New Global.System.Data.DataColumn("FudosanKazei3A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei3A)
            Me.columnFudosanKazei3B = New Global.System.Data.DataColumn("FudosanKazei3B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei3B)
            Me.columnFudosanKazei3C = New Global.System.Data.DataColumn("FudosanKazei3C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei3C)
            Me.columnFudosanKazei3D = New Global.System.Data.DataColumn("FudosanKazei3D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei3D)
            Me.columnFudosanKazei3F = New Global.System.Data.DataColumn("FudosanKazei3F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei3F)
            Me.columnFudosanKazei4A = New Global.System.Data.DataColumn("FudosanKazei4A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei4A)
            Me.columnFudosanKazei4B = New Global.System.Data.DataColumn("FudosanKazei4B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei4B)
            Me.columnFudosanKazei4C = New Global.System.Data.DataColumn("FudosanKazei4C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei4C)
            Me.columnFudosanKazei4D = New Global.System.Data.DataColumn("FudosanKazei4D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei4D)
            Me.columnFudosanKazei4F = New Global.System.Data.DataColumn("FudosanKazei4F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei4F)
            Me.columnFudosanKazei5A = New Global.System.Data.DataColumn("FudosanKazei5A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei5A)
            Me.columnFudosanKazei5B = New Global.System.Data.DataColumn("FudosanKazei5B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei5B)
            Me.columnFudosanKazei5C = New Global.System.Data.DataColumn("FudosanKazei5C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei5C)
            Me.columnFudosanKazei5F = New Global.System.Data.DataColumn("FudosanKazei5F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei5F)
            ' Group 5 adds a G column that groups 1 to 4 do not have. G appears again in groups 7,
            ' 10, 11, 12, 13 and 14.
            Me.columnFudosanKazei5G = New Global.System.Data.DataColumn("FudosanKazei5G", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei5G)
            Me.columnFudosanKazei6A = New Global.System.Data.DataColumn("FudosanKazei6A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei6A)
            Me.columnFudosanKazei6B = New Global.System.Data.DataColumn("FudosanKazei6B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei6B)
            Me.columnFudosanKazei7A = New Global.System.Data.DataColumn("FudosanKazei7A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei7A)
            Me.columnFudosanKazei7C = New Global.System.Data.DataColumn("FudosanKazei7C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei7C)
            Me.columnFudosanKazei7F = New Global.System.Data.DataColumn("FudosanKazei7F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei7F)
            Me.columnFudosanKazei7G = New Global.System.Data.DataColumn("FudosanKazei7G", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei7G)
            Me.columnFudosanKazei8A = New Global.System.Data.DataColumn("FudosanKazei8A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei8A)
            Me.columnFudosanKazei8B = New Global.System.Data.DataColumn("FudosanKazei8B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei8B)
            Me.columnFudosanKazei9A = New Global.System.Data.DataColumn("FudosanKazei9A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei9A)
            Me.columnFudosanKazei9B = New Global.System.Data.DataColumn("FudosanKazei9B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei9B)
            Me.columnFudosanKazei10A = New Global.System.Data.DataColumn("FudosanKazei10A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei10A)
            Me.columnFudosanKazei10B = New Global.System.Data.DataColumn("FudosanKazei10B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei10B)
            Me.columnFudosanKazei10C = New Global.System.Data.DataColumn("FudosanKazei10C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei10C)
            Me.columnFudosanKazei10F = New Global.System.Data.DataColumn("FudosanKazei10F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei10F)
            Me.columnFudosanKazei10G = New Global.System.Data.DataColumn("FudosanKazei10G", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei10G)
            Me.columnFudosanKazei11A = New Global.System.Data.DataColumn("FudosanKazei11A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei11A)
            Me.columnFudosanKazei11B = New Global.System.Data.DataColumn("FudosanKazei11B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei11B)
            Me.columnFudosanKazei11C = New Global.System.Data.DataColumn("FudosanKazei11C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei11C)
            Me.columnFudosanKazei11F = New Global.System.Data.DataColumn("FudosanKazei11F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei11F)
            Me.columnFudosanKazei11G = New Global.System.Data.DataColumn("FudosanKazei11G", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei11G)
            Me.columnFudosanKazeiName12 = New Global.System.Data.DataColumn("FudosanKazeiName12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazeiName12)
            Me.columnFudosanKazei12A = New Global.System.Data.DataColumn("FudosanKazei12A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei12A)
            Me.columnFudosanKazei12B = New Global.System.Data.DataColumn("FudosanKazei12B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei12B)
            Me.columnFudosanKazei12C = New Global.System.Data.DataColumn("FudosanKazei12C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei12C)
            ' Groups 12, 13 and 14 are the only groups with every letter from A to G, including E.
            ' Groups 3 and 4 have D but no E.
            Me.columnFudosanKazei12D = New Global.System.Data.DataColumn("FudosanKazei12D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei12D)
            Me.columnFudosanKazei12E = New Global.System.Data.DataColumn("FudosanKazei12E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei12E)
            Me.columnFudosanKazei12F = New Global.System.Data.DataColumn("FudosanKazei12F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei12F)
            Me.columnFudosanKazei12G = New Global.System.Data.DataColumn("FudosanKazei12G", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei12G)
            Me.columnFudosanKazei13A = New Global.System.Data.DataColumn("FudosanKazei13A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei13A)
            Me.columnFudosanKazei13B = New Global.System.Data.DataColumn("FudosanKazei13B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei13B)
            Me.columnFudosanKazei13C = New Global.System.Data.DataColumn("FudosanKazei13C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei13C)
            Me.columnFudosanKazei13D = New Global.System.Data.DataColumn("FudosanKazei13D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei13D)
            Me.columnFudosanKazei13E = New Global.System.Data.DataColumn("FudosanKazei13E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei13E)
            Me.columnFudosanKazei13F = New Global.System.Data.DataColumn("FudosanKazei13F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei13F)
            Me.columnFudosanKazei13G = New Global.System.Data.DataColumn("FudosanKazei13G", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei13G)
            Me.columnFudosanKazei14A = New Global.System.Data.DataColumn("FudosanKazei14A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei14A)
            Me.columnFudosanKazei14B = New Global.System.Data.DataColumn("FudosanKazei14B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei14B)
            Me.columnFudosanKazei14C = New Global.System.Data.DataColumn("FudosanKazei14C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei14C)
            Me.columnFudosanKazei14D = New Global.System.Data.DataColumn("FudosanKazei14D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei14D)
            Me.columnFudosanKazei14E = New Global.System.Data.DataColumn("FudosanKazei14E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei14E)
            Me.columnFudosanKazei14F = New Global.System.Data.DataColumn("FudosanKazei14F", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei14F)
            Me.columnFudosanKazei14G = New Global.System.Data.DataColumn("FudosanKazei14G", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei14G)
            Me.columnFudosanKazei15A = New Global.System.Data.DataColumn("FudosanKazei15A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFudosanKazei15A)
            ' RowVersion is stored as a byte array, and LastUpdateUserID and LastUpdateTime as
            ' String and Date. Unlike the key columns, all three keep the default AllowDBNull of
            ' True, so they may hold DBNull.
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            ' The final True marks this unique constraint as the table's primary key. Rows.Find
            ' can then look up a row by a (JimushoID, NaibuID) pair, and while constraints are
            ' enforced, adding or editing a row to repeat an existing pair raises a
            ' ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, true))
            ' Both key columns reject DBNull, so JimushoID and NaibuID must be set on a new row
            ' before it is added to Rows; otherwise the add fails with a NoNullAllowedException.
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            ' CaseSensitive controls string comparison within this table, including the uniqueness
            ' check on JimushoID and string comparisons in Select filters.
            Me.CaseSensitive = true
        End Sub

        ''' <summary>
        ''' The base NewRow creates the row through NewRowFromBuilder below, so the cast to the
        ''' typed row holds. The returned row is detached and is not part of the table until it is
        ''' added to Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewT_ShzVR060KazeiFudosanRow() As T_ShzVR060KazeiFudosanRow
            Return CType(Me.NewRow,T_ShzVR060KazeiFudosanRow)
        End Function

        ''' <summary>
        ''' The DataTable calls this factory whenever it creates a row, whether through NewRow,
        ''' loading or merging, so the rows of this table are T_ShzVR060KazeiFudosanRow instances.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_ShzVR060KazeiFudosanRow(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to the base classes, which use it when they need arrays or
        ''' instances of the row type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_ShzVR060KazeiFudosanRow)
        End Function

        ''' <summary>
        ''' Raises the typed RowChanged event after the base method has run, so subscribers of the
        ''' untyped RowChanged event are notified before subscribers of the typed one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The event field is Nothing when no handler is attached, so the typed event arguments
            ' are built only when someone is listening. The cast of e.Row holds because rows come
            ' from NewRowFromBuilder.
            If (Not (Me.T_ShzVR060KazeiFudosanRowChangedEvent) Is Nothing) Then
                RaiseEvent T_ShzVR060KazeiFudosanRowChanged(Me, New T_ShzVR060KazeiFudosanRowChangeEvent(CType(e.Row,T_ShzVR060KazeiFudosanRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Same pattern for RowChanging, which the base raises before the change is applied. The
        ''' typed arguments carry the same Action as the base arguments.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T_ShzVR060KazeiFudosanRowChangingEvent) Is Nothing) Then
                RaiseEvent T_ShzVR060KazeiFudosanRowChanging(Me, New T_ShzVR060KazeiFudosanRowChangeEvent(CType(e.Row,T_ShzVR060KazeiFudosanRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Typed form of RowDeleted. By the time it fires, a row that had been loaded or accepted
        ''' is in the Deleted state, so reading its current values in a handler throws a
        ''' DeletedRowInaccessibleException; only the Original version can still be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T_ShzVR060KazeiFudosanRowDeletedEvent) Is Nothing) Then
                RaiseEvent T_ShzVR060KazeiFudosanRowDeleted(Me, New T_ShzVR060KazeiFudosanRowChangeEvent(CType(e.Row,T_ShzVR060KazeiFudosanRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Typed form of RowDeleting, which fires while the row's values are still readable.
        ''' Handlers that need the data of the row being deleted should use this event rather than
        ''' RowDeleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T_ShzVR060KazeiFudosanRowDeletingEvent) Is Nothing) Then
                RaiseEvent T_ShzVR060KazeiFudosanRowDeleting(Me, New T_ShzVR060KazeiFudosanRowChangeEvent(CType(e.Row,T_ShzVR060KazeiFudosanRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely instead of marking it Deleted,
        ''' so no pending deletion remains in the change tracking. Call Delete on the row when the
        ''' deletion must be tracked.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveT_ShzVR060KazeiFudosanRow(ByVal row As T_ShzVR060KazeiFudosanRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Builds the XML schema complex type that describes this table and makes sure the owning
        ''' DataSet's schema is present in the caller's schema set xs. The same type object is
        ''' returned on both the early-return path and the add path.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new DataSet instance is created only to read its Namespace and its serializable
            ' schema; its data is never used.
            Dim ds As ShzVR060KazeiFudosanData = New ShzVR060KazeiFudosanData()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard accepts zero or more elements from the XML Schema namespace, that
            ' is, an inline schema. Lax processing validates those elements only when a matching
            ' declaration is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires one element from the DiffGram namespace, the format in
            ' which a DataTable writes its rows together with their change state. MaxOccurs is
            ' left at its default of 1.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' These two attributes, this one and the next, fix the DataSet's namespace and the
            ' table class name 'T_ShzVR060KazeiFudosanDataTable' into the complex type.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "T_ShzVR060KazeiFudosanDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' GetSchemaSerializable produces the DataSet's full schema. Its TargetNamespace is the
            ' key used to look for copies already in xs.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' A duplicate check is needed only when xs already holds schemas for that namespace;
            ' otherwise execution goes straight to the Add at the end.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 holds the serialized bytes of the DataSet schema for the whole search, while
                ' s2 is reused for each candidate schema.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    ' Each schema already registered under the same target namespace is serialized
                    ' in turn and compared byte by byte with the DataSet schema. When the
                    ' comparison succeeds, the method returns without adding dsSchema a second
                    ' time.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) empties s2 before each write, so bytes left over from a
                        ' longer earlier candidate cannot trail after a shorter one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths cannot hold the same bytes, so only
                        ' candidates of equal length are read. For example, a 2,048-byte s1
                        ' against a 2,040-byte candidate is skipped without reading either stream.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' Both positions are reset to 0 before this loop. Each step reads one
                            ' byte from each stream, and the loop stops either at the end of s1 or
                            ' right after the first pair of bytes that differ. The body is empty
                            ' because ReadByte itself advances both streams.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' If s1 has reached its end, the candidate is taken to be the same
                            ' schema and the prepared type is returned. The Finally block still
                            ' closes both streams on this early return.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' Runs whether the search returns early, runs out of candidates or throws, so
                    ' both memory streams are closed in every case.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs had no schema for the namespace or when no candidate passed the
            ' comparison, so the DataSet schema is added here before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T_ShzVR060KazeiFudosanRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' NewRowFromBuilder calls this constructor. It stores the owning table as the typed table,
        ''' so the property accessors can reach the column objects without casting Me.Table on each
        ''' access.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_ShzVR060KazeiFudosan = CType(Me.Table,T_ShzVR060KazeiFudosanDataTable)
        End Sub

        ''' <summary>
        ''' The N-prefixed properties expose the raw cell as Object. Reads can therefore return
        ''' DBNull.Value, and writes can clear a nullable column by assigning DBNull.Value. The cell
        ''' is found by column name on every access.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJimushoID() As Object
            Get
                ' The name is taken from the column object rather than written as a literal, so
                ' the lookup follows the column even if its ColumnName is changed.
                Return Me(Me.tableT_ShzVR060KazeiFudosan.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.JimushoIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed view of JimushoID. The getter passes the raw cell to NullReplace.NStr instead of
        ''' casting it, so how a DBNull cell reads is decided by that helper, not by a
        ''' StrongTypingException. The setter writes through NJimushoID, so both views share one
        ''' cell.
        ''' </summary>
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me.NJimushoID)
            End Get
            Set
                Me.NJimushoID = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for NaibuID. A detached row may still hold DBNull here, but since
        ''' AllowDBNull is False, the row cannot keep DBNull once it is in the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.NaibuIDColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed NaibuID reads the raw cell through NullReplace.NInt. Assigning a value on a row
        ''' already in the table re-checks the primary key, so choosing a NaibuID already used by
        ''' another row with the same JimushoID fails while constraints are enforced.
        ''' </summary>
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me.NNaibuID)
            End Get
            Set
                Me.NNaibuID = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object accessor for FudosanKazei1A. Use it to test for DBNull or to assign DBNull,
        ''' which the Decimal property below cannot express.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei1A() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei1AColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei1AColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed Decimal view of FudosanKazei1A. The getter converts the raw cell with
        ''' NullReplace.NDec and turns an InvalidCastException from that conversion into a
        ''' StrongTypingException. The exception's Japanese message says that this column of
        ''' T_ShzVR060KazeiFudosan holds DBNull.
        ''' </summary>
        Public Property FudosanKazei1A() As Decimal
            Get
                Try
                    ' NDec receives the raw Object cell, which may be DBNull.Value or a boxed
                    ' Decimal, and its result is what the property returns.
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei1AColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException is kept as the inner exception, so the
                    ' conversion that actually failed can be inspected by whoever handles the
                    ' StrongTypingException.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei1A' の値は DBNull " &
                            "です。", e)
                End Try
            End Get
            Set
                ' Assigning a Decimal can never put DBNull into the cell. To clear the amount,
                ' assign DBNull.Value to NFudosanKazei1A instead.
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei1AColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' NFudosanKazei1B follows the same raw Object pattern as NFudosanKazei1A, bound to its own
        ''' column by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei1B() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei1BColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei1BColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' FudosanKazei1B repeats the getter and setter pattern of FudosanKazei1A. Only the column
        ''' and the column name in the message differ, so a change to the conversion or error
        ''' handling of one amount property must be copied to the others to keep them consistent.
        ''' </summary>
        Public Property FudosanKazei1B() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei1BColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei1B' の値は DBNull " &
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei1BColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw Object accessor for FudosanKazei1C, with the same DBNull behavior as the other
        ''' N-prefixed properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei1C() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei1CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei1CColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Typed FudosanKazei1C uses the same NDec conversion and StrongTypingException wrapping as
        ''' 1A and 1B. Its setter likewise stores only Decimal values.
        ''' </summary>
        Public Property FudosanKazei1C() As Decimal
            Get
                Try
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei1CColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR060KazeiFudosan' にある列 'FudosanKazei1C' の値は DBNull " &
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei1CColumn.ColumnName) = value
            End Set
        End Property

        ''' <summary>
        ''' Raw accessor for FudosanKazei1F. Group 1 has no D or E column, so F comes directly after
        ''' C in both the column order and the properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFudosanKazei1F() As Object
            Get
                Return Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei1FColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei1FColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
