Option Strict Off
Option Explicit On

'''<summary>
'''ShzFhyo2IppanData の型付きデータセット（テーブル T_ShzFhyo2Ippan）。列は 008 の SQL と呼び出し側が読む列から。
'''</summary>
Partial Public Class ShzFhyo2IppanData
    Inherits Global.System.Data.DataSet
    ''' <summary>
    ''' Holds the same text that InitClass assigns to DataSetName. If either value is renamed, the
    ''' other has to be changed with it so the two stay equal.
    ''' </summary>
    Public Const TypeDataSetId As String = "ShzFhyo2IppanData"
    
    ''' <summary>
    ''' Cached reference to the set's only typed table. InitClass sets it for a new set, and
    ''' InitVars resets it after cloning or after a table is removed. The T_ShzFhyo2Ippan property
    ''' reads this field directly and never looks the table up by name.
    ''' </summary>
    Private tableT_ShzFhyo2Ippan As T_ShzFhyo2IppanDataTable
    
    ''' <summary>
    ''' Builds the schema between BeginInit and EndInit, so the table and its key constraint are
    ''' added as one initialization batch. The schema-change handler is attached only after
    ''' InitClass has run, so the table add done there does not trigger SchemaChanged.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' A single delegate instance serves both the table collection and the relation collection.
        ' SchemaChanged ignores every action except Remove, so additions to either collection
        ' leave the cached table field alone.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns the cached field rather than searching Tables. After a table removal, SchemaChanged
    ''' re-runs InitVars, and if no table named T_ShzFhyo2Ippan is left, this property returns
    ''' Nothing.
    ''' </summary>
    Public ReadOnly Property T_ShzFhyo2Ippan() As T_ShzFhyo2IppanDataTable
        Get
            Return Me.tableT_ShzFhyo2Ippan
        End Get
    End Property
    
    ''' <summary>
    ''' DataSet hook for rebuilding a derived set's schema. It repeats the constructor's InitClass
    ''' inside BeginInit/EndInit, but unlike the constructor it does not attach the SchemaChanged
    ''' handler.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone copies structure, not rows, so the returned set has the same table and
    ''' constraint but no data.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ShzFhyo2IppanData = CType(MyBase.Clone,ShzFhyo2IppanData)
        ' The clone's tables are separate objects from this set's. InitVars therefore rebinds the
        ' clone's cached table and column fields by name; without it, cln.T_ShzFhyo2Ippan could
        ' refer to a table object that is not in the clone's Tables collection.
        cln.InitVars
        ' Copied explicitly so the clone serializes with the same schema mode as its source;
        ' InitClass sets IncludeSchema, but a caller may have changed it since.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Convenience overload that rebinds both the cached table and that table's column fields.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Rebinds the cached table by its fixed name "T_ShzFhyo2Ippan". When initTable is True, the
    ''' table's own column fields are rebound as well; when it is False, only the table reference
    ''' changes.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The DataTableCollection indexer returns Nothing when no table has this name, so the
        ' field simply becomes Nothing. If a table with this name exists but is a plain DataTable,
        ' the CType raises InvalidCastException instead.
        Me.tableT_ShzFhyo2Ippan = CType(MyBase.Tables("T_ShzFhyo2Ippan"),T_ShzFhyo2IppanDataTable)
        If (initTable = true) Then
            ' This guard lets a set whose table was removed keep a Nothing field instead of
            ' failing on the column rebinding.
            If (Not (Me.tableT_ShzFhyo2Ippan) Is Nothing) Then
                Me.tableT_ShzFhyo2Ippan.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Defines the whole schema: the set's settings and the one typed table. Every caller shown
    ''' runs it between BeginInit and EndInit.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ShzFhyo2IppanData"
        Me.Prefix = ""
        ' With EnforceConstraints on, the unique key Constraint1 on (JimushoID, NaibuID) is
        ' checked whenever rows are added or key values change. For example, adding a second row
        ' with JimushoID "A" and NaibuID 1 raises ConstraintException.
        Me.EnforceConstraints = true
        ' IncludeSchema writes the schema together with the data when the set is serialized, so
        ' the receiving side rebuilds the same 34 columns and the key.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Constructing the table runs the table's own InitClass, so every column field and
        ' Constraint1 exist before the table joins the set.
        Me.tableT_ShzFhyo2Ippan = New T_ShzFhyo2IppanDataTable()
        MyBase.Tables.Add(Me.tableT_ShzFhyo2Ippan)
        ' Makes comparisons case-sensitive, so JimushoID values "A" and "a" count as different
        ' keys and can both be stored with the same NaibuID. The table also sets this on itself in
        ' its own InitClass.
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Refreshes only on removals. If a table with the same name is added later, it is not picked
    ''' up until InitVars is called; a removal of the table leaves T_ShzFhyo2Ippan returning
    ''' Nothing.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    Partial Public Class T_ShzFhyo2IppanDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ShzFhyo2IppanRow)
        ''' <summary>
        ''' Column fields are filled by InitClass when the table is built and by InitVars after
        ''' cloning. The public Column properties return them, and the row class reaches the cells
        ''' through them.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnFhyo2Kingaku1 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean Kbn columns sit directly after the amount they are named for. Only some amounts
        ''' have one: 1, 8, 9, 20 and 21, plus KazeiUriageRate.
        ''' </summary>
        Private columnFhyo2Kingaku1Kbn As Global.System.Data.DataColumn
        
        Private columnFhyo2Kingaku2 As Global.System.Data.DataColumn
        
        Private columnFhyo2Kingaku3 As Global.System.Data.DataColumn
        
        Private columnFhyo2Kingaku4 As Global.System.Data.DataColumn
        
        Private columnFhyo2Kingaku5 As Global.System.Data.DataColumn
        
        Private columnFhyo2Kingaku6 As Global.System.Data.DataColumn
        
        Private columnFhyo2Kingaku7 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' KazeiUriageRate is a Decimal column like the amounts and, like several of them, has a
        ''' Boolean Kbn partner stored right after it.
        ''' </summary>
        Private columnKazeiUriageRate As Global.System.Data.DataColumn
        
        Private columnKazeiUriageRateKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2Kingaku8 As Global.System.Data.DataColumn
        
        Private columnFhyo2Kingaku8Kbn As Global.System.Data.DataColumn
        
        Private columnFhyo2Kingaku9 As Global.System.Data.DataColumn
        
        Private columnFhyo2Kingaku9Kbn As Global.System.Data.DataColumn
        
        Private columnFhyo2Kingaku10 As Global.System.Data.DataColumn
        
        Private columnFhyo2Kingaku11 As Global.System.Data.DataColumn
        
        Private columnFhyo2Kingaku12 As Global.System.Data.DataColumn
        
        Private columnFhyo2Kingaku13 As Global.System.Data.DataColumn
        
        Private columnFhyo2Kingaku14 As Global.System.Data.DataColumn
        
        Private columnFhyo2Kingaku15 As Global.System.Data.DataColumn
        
        Private columnFhyo2Kingaku16 As Global.System.Data.DataColumn
        
        Private columnFhyo2Kingaku17 As Global.System.Data.DataColumn
        
        Private columnFhyo2Kingaku18 As Global.System.Data.DataColumn
        
        Private columnFhyo2Kingaku19 As Global.System.Data.DataColumn
        
        Private columnFhyo2Kingaku20 As Global.System.Data.DataColumn
        
        Private columnFhyo2Kingaku20Kbn As Global.System.Data.DataColumn
        
        Private columnFhyo2Kingaku21 As Global.System.Data.DataColumn
        
        Private columnFhyo2Kingaku21Kbn As Global.System.Data.DataColumn
        
        Private columnFhyo2Kingaku22 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Byte() column that follows the amounts. Together with LastUpdateUserID and
        ''' LastUpdateTime, it closes the column list.
        ''' </summary>
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Date column. Like RowVersion, it has no public Column property in this class, so code
        ''' reaches it through Columns("LastUpdateTime").
        ''' </summary>
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets TableName before InitClass, so the table already has its name when the columns and
        ''' Constraint1 are added. CreateInstance and the owning set's InitClass both use this
        ''' constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "T_ShzFhyo2Ippan"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Takes over the naming and settings of an existing table but copies none of its columns.
        ''' InitClass is not called, so every column field stays Nothing until InitVars runs.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Each setting is copied only when it differs from the owning set's value, so
            ' otherwise the new table keeps following the set. table.DataSet must not be Nothing,
            ' or these comparisons raise NullReferenceException.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names. For example, "ja-JP" against "ja-JP"
            ' counts as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, whatever the set's values
            ' are.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Column accessors hand out the DataColumn objects themselves, for use with IsNull, Select
        ''' expressions or binding. Changing a property on a returned column changes this table's
        ''' schema.
        ''' </summary>
        Public ReadOnly Property JimushoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoID
            End Get
        End Property
        
        Public ReadOnly Property NaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaibuID
            End Get
        End Property
        
        ''' <summary>
        ''' Fhyo2Kingaku1Column is also the column object passed to IsNull by IsFhyo2Kingaku1Null
        ''' and SetFhyo2Kingaku1Null.
        ''' </summary>
        Public ReadOnly Property Fhyo2Kingaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku1
            End Get
        End Property
        
        ''' <summary>
        ''' Accessor for the Boolean flag column stored right after Fhyo2Kingaku1. Flag columns have
        ''' no IsNull helpers in the row class.
        ''' </summary>
        Public ReadOnly Property Fhyo2Kingaku1KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku1Kbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2Kingaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku2
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2Kingaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku3
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2Kingaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku4
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2Kingaku5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku5
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2Kingaku6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku6
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2Kingaku7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku7
            End Get
        End Property
        
        ''' <summary>
        ''' The rate column is exposed like an amount column; its values are Decimal and may be
        ''' DBNull, since only the key columns forbid nulls.
        ''' </summary>
        Public ReadOnly Property KazeiUriageRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageRate
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriageRateKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriageRateKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2Kingaku8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku8
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2Kingaku8KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku8Kbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2Kingaku9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku9
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2Kingaku9KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku9Kbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2Kingaku10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku10
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2Kingaku11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku11
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2Kingaku12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku12
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2Kingaku13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku13
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2Kingaku14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku14
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2Kingaku15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku15
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2Kingaku16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku16
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2Kingaku17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku17
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2Kingaku18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku18
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2Kingaku19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku19
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2Kingaku20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku20
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2Kingaku20KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku20Kbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2Kingaku21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku21
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2Kingaku21KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku21Kbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2Kingaku22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2Kingaku22
            End Get
        End Property
        
        ''' <summary>
        ''' Of the last three columns, only LastUpdateUserID has a public accessor here; RowVersion
        ''' and LastUpdateTime do not.
        ''' </summary>
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property
        
        ''' <summary>
        ''' Same as Rows.Count. It counts rows in every state, including rows marked Deleted that
        ''' are still in the collection.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the row at the given position to the typed row. An index outside 0 to Count - 1
        ''' raises IndexOutOfRangeException from Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_ShzFhyo2IppanRow
            Get
                Return CType(Me.Rows(index),T_ShzFhyo2IppanRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Adding checks the key rules. A row whose JimushoID or NaibuID is DBNull raises
        ''' NoNullAllowedException, a duplicate (JimushoID, NaibuID) pair raises
        ''' ConstraintException, and a row that belongs to another table raises ArgumentException.
        ''' </summary>
        Public Overloads Sub AddT_ShzFhyo2IppanRow(ByVal row As T_ShzFhyo2IppanRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The base Clone builds the copy through CreateInstance and copies columns and
        ''' constraints, not rows. InitVars then points the copy's column fields at the copy's own
        ''' columns instead of leaving them as they were after construction.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_ShzFhyo2IppanDataTable = CType(MyBase.Clone,T_ShzFhyo2IppanDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Returning the typed class keeps clones and copies typed; if a plain DataTable came back,
        ''' the CType in Clone would fail.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_ShzFhyo2IppanDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds each field by column name. A name missing from Columns leaves that field
        ''' Nothing, and any accessor, row property or null helper that uses it then fails with
        ''' NullReferenceException.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnFhyo2Kingaku1 = MyBase.Columns("Fhyo2Kingaku1")
            Me.columnFhyo2Kingaku1Kbn = MyBase.Columns("Fhyo2Kingaku1Kbn")
            Me.columnFhyo2Kingaku2 = MyBase.Columns("Fhyo2Kingaku2")
            Me.columnFhyo2Kingaku3 = MyBase.Columns("Fhyo2Kingaku3")
            Me.columnFhyo2Kingaku4 = MyBase.Columns("Fhyo2Kingaku4")
            Me.columnFhyo2Kingaku5 = MyBase.Columns("Fhyo2Kingaku5")
            Me.columnFhyo2Kingaku6 = MyBase.Columns("Fhyo2Kingaku6")
            Me.columnFhyo2Kingaku7 = MyBase.Columns("Fhyo2Kingaku7")
            Me.columnKazeiUriageRate = MyBase.Columns("KazeiUriageRate")
            Me.columnKazeiUriageRateKbn = MyBase.Columns("KazeiUriageRateKbn")
            Me.columnFhyo2Kingaku8 = MyBase.Columns("Fhyo2Kingaku8")
            Me.columnFhyo2Kingaku8Kbn = MyBase.Columns("Fhyo2Kingaku8Kbn")
            Me.columnFhyo2Kingaku9 = MyBase.Columns("Fhyo2Kingaku9")
            Me.columnFhyo2Kingaku9Kbn = MyBase.Columns("Fhyo2Kingaku9Kbn")
            Me.columnFhyo2Kingaku10 = MyBase.Columns("Fhyo2Kingaku10")
            Me.columnFhyo2Kingaku11 = MyBase.Columns("Fhyo2Kingaku11")
            Me.columnFhyo2Kingaku12 = MyBase.Columns("Fhyo2Kingaku12")
            Me.columnFhyo2Kingaku13 = MyBase.Columns("Fhyo2Kingaku13")
            Me.columnFhyo2Kingaku14 = MyBase.Columns("Fhyo2Kingaku14")
            Me.columnFhyo2Kingaku15 = MyBase.Columns("Fhyo2Kingaku15")
            Me.columnFhyo2Kingaku16 = MyBase.Columns("Fhyo2Kingaku16")
            Me.columnFhyo2Kingaku17 = MyBase.Columns("Fhyo2Kingaku17")
            Me.columnFhyo2Kingaku18 = MyBase.Columns("Fhyo2Kingaku18")
            Me.columnFhyo2Kingaku19 = MyBase.Columns("Fhyo2Kingaku19")
            Me.columnFhyo2Kingaku20 = MyBase.Columns("Fhyo2Kingaku20")
            Me.columnFhyo2Kingaku20Kbn = MyBase.Columns("Fhyo2Kingaku20Kbn")
            Me.columnFhyo2Kingaku21 = MyBase.Columns("Fhyo2Kingaku21")
            Me.columnFhyo2Kingaku21Kbn = MyBase.Columns("Fhyo2Kingaku21Kbn")
            Me.columnFhyo2Kingaku22 = MyBase.Columns("Fhyo2Kingaku22")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
        ''' <summary>
        ''' Adds the columns in a fixed order, which fixes their ordinals. JimushoID is 0, NaibuID
        ''' is 1, Fhyo2Kingaku1 is 2, and LastUpdateTime is the 34th column at ordinal 33.
        ''' </summary>
        Private Sub InitClass()
            ' MappingType.Element writes each value as a child XML element. No default value is
            ' given, so every column of a new row starts as DBNull.
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnFhyo2Kingaku1 = New Global.System.Data.DataColumn("Fhyo2Kingaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku1)
            Me.columnFhyo2Kingaku1Kbn = New Global.System.Data.DataColumn("Fhyo2Kingaku1Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku1Kbn)
            Me.columnFhyo2Kingaku2 = New Global.System.Data.DataColumn("Fhyo2Kingaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku2)
            Me.columnFhyo2Kingaku3 = New Global.System.Data.DataColumn("Fhyo2Kingaku3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku3)
            Me.columnFhyo2Kingaku4 = New Global.System.Data.DataColumn("Fhyo2Kingaku4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku4)
            Me.columnFhyo2Kingaku5 = New Global.System.Data.DataColumn("Fhyo2Kingaku5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku5)
            Me.columnFhyo2Kingaku6 = New Global.System.Data.DataColumn("Fhyo2Kingaku6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku6)
            Me.columnFhyo2Kingaku7 = New Global.System.Data.DataColumn("Fhyo2Kingaku7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku7)
            Me.columnKazeiUriageRate = New Global.System.Data.DataColumn("KazeiUriageRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageRate)
            Me.columnKazeiUriageRateKbn = New Global.System.Data.DataColumn("KazeiUriageRateKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageRateKbn)
            Me.columnFhyo2Kingaku8 = New Global.System.Data.DataColumn("Fhyo2Kingaku8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku8)
            Me.columnFhyo2Kingaku8Kbn = New Global.System.Data.DataColumn("Fhyo2Kingaku8Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku8Kbn)
            Me.columnFhyo2Kingaku9 = New Global.System.Data.DataColumn("Fhyo2Kingaku9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku9)
            Me.columnFhyo2Kingaku9Kbn = New Global.System.Data.DataColumn("Fhyo2Kingaku9Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku9Kbn)
            Me.columnFhyo2Kingaku10 = New Global.System.Data.DataColumn("Fhyo2Kingaku10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku10)
            Me.columnFhyo2Kingaku11 = New Global.System.Data.DataColumn("Fhyo2Kingaku11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku11)
            Me.columnFhyo2Kingaku12 = New Global.System.Data.DataColumn("Fhyo2Kingaku12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku12)
            Me.columnFhyo2Kingaku13 = New Global.System.Data.DataColumn("Fhyo2Kingaku13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku13)
            Me.columnFhyo2Kingaku14 = New Global.System.Data.DataColumn("Fhyo2Kingaku14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku14)
            Me.columnFhyo2Kingaku15 = New Global.System.Data.DataColumn("Fhyo2Kingaku15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku15)
            Me.columnFhyo2Kingaku16 = New Global.System.Data.DataColumn("Fhyo2Kingaku16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku16)
            Me.columnFhyo2Kingaku17 = New Global.System.Data.DataColumn("Fhyo2Kingaku17", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku17)
            Me.columnFhyo2Kingaku18 = New Global.System.Data.DataColumn("Fhyo2Kingaku18", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku18)
            Me.columnFhyo2Kingaku19 = New Global.System.Data.DataColumn("Fhyo2Kingaku19", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku19)
            Me.columnFhyo2Kingaku20 = New Global.System.Data.DataColumn("Fhyo2Kingaku20", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku20)
            Me.columnFhyo2Kingaku20Kbn = New Global.System.Data.DataColumn("Fhyo2Kingaku20Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku20Kbn)
            Me.columnFhyo2Kingaku21 = New Global.System.Data.DataColumn("Fhyo2Kingaku21", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku21)
            Me.columnFhyo2Kingaku21Kbn = New Global.System.Data.DataColumn("Fhyo2Kingaku21Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku21Kbn)
            Me.columnFhyo2Kingaku22 = New Global.System.Data.DataColumn("Fhyo2Kingaku22", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2Kingaku22)
            ' RowVersion holds a byte array. The row class has no property for it, so it is read
            ' and written through the row indexer.
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            ' The final True argument makes Constraint1 the table's primary key. Rows.Find can
            ' then look up a row by the pair, for example Rows.Find(New Object() {"A", 1}).
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, true))
            ' Both key columns reject DBNull, which is why a fresh row from NewT_ShzFhyo2IppanRow
            ' needs JimushoID and NaibuID set before it is added.
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            ' Sets case-sensitive string comparison on the table itself, so Constraint1, Select
            ' and Find compare JimushoID case-sensitively.
            Me.CaseSensitive = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached row built through NewRowFromBuilder. It is not in Rows, and Count
        ''' does not include it, until AddT_ShzFhyo2IppanRow is called.
        ''' </summary>
        Public Function NewT_ShzFhyo2IppanRow() As T_ShzFhyo2IppanRow
            Return CType(Me.NewRow,T_ShzFhyo2IppanRow)
        End Function
        
        ''' <summary>
        ''' Makes the base table create typed rows. Without this override, NewRow would yield plain
        ''' DataRow objects and the casts in NewT_ShzFhyo2IppanRow and Item would fail.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_ShzFhyo2IppanRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type to use when it builds row arrays, such as the result
        ''' of Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_ShzFhyo2IppanRow)
        End Function
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection instead of leaving it marked Deleted, so
        ''' no pending delete remains for a later update of the data source.
        ''' </summary>
        Public Sub RemoveT_ShzFhyo2IppanRow(ByVal row As T_ShzFhyo2IppanRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    Partial Public Class T_ShzFhyo2IppanRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached at construction, so each property can reach the typed column accessors without
        ''' casting Me.Table on every call.
        ''' </summary>
        Private tableT_ShzFhyo2Ippan As T_ShzFhyo2IppanDataTable
        
        ''' <summary>
        ''' The builder is supplied by the table's NewRowFromBuilder, so Me.Table is the typed table
        ''' and the cast succeeds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_ShzFhyo2Ippan = CType(Me.Table,T_ShzFhyo2IppanDataTable)
        End Sub
        
        ''' <summary>
        ''' N-prefixed properties pass the cell through unchanged, so DBNull.Value comes back as it
        ''' is. They are the way to read or write a null in columns that have no SetXxxNull method.
        ''' </summary>
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableT_ShzFhyo2Ippan.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The typed getter hands the raw cell to NullReplace.NStr and returns its String result,
        ''' so unlike NJimushoID it never returns DBNull. The setter writes the String as given.
        ''' </summary>
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzFhyo2Ippan.JimushoIDColumn.ColumnName))
            End Get
            Set
                ' Changing JimushoID on a row already in the table re-checks Constraint1. Moving
                ' the row onto a pair another row already has raises ConstraintException, and the
                ' row keeps its old value.
                Me(Me.tableT_ShzFhyo2Ippan.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_ShzFhyo2Ippan.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NaibuID is converted by NullReplace.NInt. An Integer setter cannot store DBNull, so a
        ''' null key has to go through NNaibuID, and the table then rejects that row when it is
        ''' added.
        ''' </summary>
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableT_ShzFhyo2Ippan.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each amount has this pair of properties: the N-form for the raw Object, and the plain
        ''' form for a Decimal converted by NullReplace.NDec.
        ''' </summary>
        Public Property NFhyo2Kingaku1() As Object
            Get
                Return Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku1Column.ColumnName)
            End Get
            Set
                ' Writing a value the Decimal column cannot convert, such as a non-numeric string,
                ' raises ArgumentException from DataRow.
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku1Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Decimal cannot carry DBNull. Code that must tell a null amount from a stored value
        ''' should use IsFhyo2Kingaku1Null or NFhyo2Kingaku1 rather than this getter.
        ''' </summary>
        Public Property Fhyo2Kingaku1() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku1Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo2Kingaku1Kbn() As Object
            Get
                Return Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku1KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flag getters go through NullReplace.NBool and can only return True or False. Whether a
        ''' flag is null has to be read through its N-property, because no IsNull helper exists for
        ''' any Kbn column.
        ''' </summary>
        Public Property Fhyo2Kingaku1Kbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku1KbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo2Kingaku2() As Object
            Get
                Return Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Decimal conversion as Fhyo2Kingaku1; IsFhyo2Kingaku2Null gives the null check for
        ''' this amount.
        ''' </summary>
        Public Property Fhyo2Kingaku2() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku2Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo2Kingaku3() As Object
            Get
                Return Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2Kingaku3() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku3Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo2Kingaku4() As Object
            Get
                Return Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku4Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Fhyo2Kingaku4 has no IsNull or SetNull helper. A null is written by assigning
        ''' DBNull.Value to NFhyo2Kingaku4 and detected by comparing that property with
        ''' DBNull.Value.
        ''' </summary>
        Public Property Fhyo2Kingaku4() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku4Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo2Kingaku5() As Object
            Get
                Return Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2Kingaku5() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku5Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo2Kingaku6() As Object
            Get
                Return Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku6Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2Kingaku6() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku6Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo2Kingaku7() As Object
            Get
                Return Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku7Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2Kingaku7() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku7Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKazeiUriageRate() As Object
            Get
                Return Me(Me.tableT_ShzFhyo2Ippan.KazeiUriageRateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.KazeiUriageRateColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The rate is stored as Decimal like the amounts. There is no IsKazeiUriageRateNull, so a
        ''' null rate is detected through NKazeiUriageRate, for example by comparing it with
        ''' DBNull.Value.
        ''' </summary>
        Public Property KazeiUriageRate() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzFhyo2Ippan.KazeiUriageRateColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.KazeiUriageRateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKazeiUriageRateKbn() As Object
            Get
                Return Me(Me.tableT_ShzFhyo2Ippan.KazeiUriageRateKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.KazeiUriageRateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for the rate, converted by NBool. Writing True or False replaces any DBNull, and
        ''' after that NKazeiUriageRateKbn no longer returns DBNull.
        ''' </summary>
        Public Property KazeiUriageRateKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzFhyo2Ippan.KazeiUriageRateKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.KazeiUriageRateKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo2Kingaku8() As Object
            Get
                Return Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku8Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku8Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Fhyo2Kingaku8 has both a Kbn flag and IsNull/SetNull helpers, so its null state and its
        ''' flag are read separately.
        ''' </summary>
        Public Property Fhyo2Kingaku8() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku8Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo2Kingaku8Kbn() As Object
            Get
                Return Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku8KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku8KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flag paired with Fhyo2Kingaku8. It is stored in its own column, so setting the amount to
        ''' null leaves the flag unchanged.
        ''' </summary>
        Public Property Fhyo2Kingaku8Kbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku8KbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku8KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo2Kingaku9() As Object
            Get
                Return Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku9Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku9Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Fhyo2Kingaku9 has a Kbn flag but no null helpers; its null state is read only through
        ''' NFhyo2Kingaku9.
        ''' </summary>
        Public Property Fhyo2Kingaku9() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku9Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo2Kingaku9Kbn() As Object
            Get
                Return Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku9KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku9KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2Kingaku9Kbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku9KbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku9KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo2Kingaku10() As Object
            Get
                Return Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku10Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku10Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Amounts 10 and 11 both have IsNull/SetNull helpers; the amounts between 12 and 13 do
        ''' not.
        ''' </summary>
        Public Property Fhyo2Kingaku10() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku10Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo2Kingaku11() As Object
            Get
                Return Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku11Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2Kingaku11() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku11Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo2Kingaku12() As Object
            Get
                Return Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku12Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2Kingaku12() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku12Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo2Kingaku13() As Object
            Get
                Return Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku13Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2Kingaku13() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku13Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo2Kingaku14() As Object
            Get
                Return Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku14Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku14Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2Kingaku14() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku14Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku14Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo2Kingaku15() As Object
            Get
                Return Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku15Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku15Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Fhyo2Kingaku15 is one of the amounts with IsNull/SetNull helpers, so a caller can clear
        ''' it without building a DBNull object itself.
        ''' </summary>
        Public Property Fhyo2Kingaku15() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku15Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku15Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo2Kingaku16() As Object
            Get
                Return Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku16Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku16Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2Kingaku16() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku16Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku16Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo2Kingaku17() As Object
            Get
                Return Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku17Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku17Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2Kingaku17() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku17Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku17Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo2Kingaku18() As Object
            Get
                Return Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku18Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku18Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2Kingaku18() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku18Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku18Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo2Kingaku19() As Object
            Get
                Return Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku19Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku19Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2Kingaku19() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku19Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku19Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo2Kingaku20() As Object
            Get
                Return Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku20Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku20Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Fhyo2Kingaku20 is followed by its Kbn flag and has no null helpers, so NFhyo2Kingaku20
        ''' is the only property here that reveals a null.
        ''' </summary>
        Public Property Fhyo2Kingaku20() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku20Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku20Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo2Kingaku20Kbn() As Object
            Get
                Return Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku20KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku20KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same NBool conversion as the other flags. Setting it on a row in the table does not
        ''' touch Constraint1, since only JimushoID and NaibuID are key columns.
        ''' </summary>
        Public Property Fhyo2Kingaku20Kbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku20KbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku20KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo2Kingaku21() As Object
            Get
                Return Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku21Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku21Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Fhyo2Kingaku21 is the last amount with a Kbn partner; like amount 20, it has no null
        ''' helpers.
        ''' </summary>
        Public Property Fhyo2Kingaku21() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku21Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku21Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo2Kingaku21Kbn() As Object
            Get
                Return Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku21KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku21KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Fhyo2Kingaku21Kbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku21KbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku21KbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NFhyo2Kingaku22() As Object
            Get
                Return Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku22Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku22Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Fhyo2Kingaku22 is the last amount column and, unlike 20 and 21, has IsNull/SetNull
        ''' helpers.
        ''' </summary>
        Public Property Fhyo2Kingaku22() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku22Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku22Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LastUpdateUserID has only the typed String property and no N-variant. Writing DBNull
        ''' into it needs the row indexer together with LastUpdateUserIDColumn.
        ''' </summary>
        Public Property LastUpdateUserID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzFhyo2Ippan.LastUpdateUserIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzFhyo2Ippan.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the getters, these checks pass the DataColumn object to IsNull. IsNull is True
        ''' only for DBNull, so a stored amount of 0 reads False.
        ''' </summary>
        Public Function IsFhyo2Kingaku1Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku1Column)
        End Function
        
        ''' <summary>
        ''' Assigning DBNull is accepted because only the key columns have AllowDBNull False.
        ''' Afterwards IsFhyo2Kingaku1Null returns True, and the typed getter returns whatever NDec
        ''' gives for a null.
        ''' </summary>
        Public Sub SetFhyo2Kingaku1Null()
            Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku1Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null helpers exist for twelve amounts: 1, 2, 3, 6, 8, 10, 11, 14, 15, 18, 19 and 22. The
        ''' other amounts are checked or cleared through their N-properties.
        ''' </summary>
        Public Function IsFhyo2Kingaku2Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku2Column)
        End Function
        
        Public Sub SetFhyo2Kingaku2Null()
            Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2Kingaku3Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku3Column)
        End Function
        
        Public Sub SetFhyo2Kingaku3Null()
            Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku3Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks amount 6 only; amounts 4, 5 and 7 around it have no helper of this kind.
        ''' </summary>
        Public Function IsFhyo2Kingaku6Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku6Column)
        End Function
        
        Public Sub SetFhyo2Kingaku6Null()
            Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku6Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2Kingaku8Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku8Column)
        End Function
        
        Public Sub SetFhyo2Kingaku8Null()
            Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku8Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2Kingaku10Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku10Column)
        End Function
        
        Public Sub SetFhyo2Kingaku10Null()
            Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku10Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2Kingaku11Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku11Column)
        End Function
        
        Public Sub SetFhyo2Kingaku11Null()
            Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku11Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Amounts 14 and 15 form a pair with helpers, while 12, 13, 16 and 17 have none.
        ''' </summary>
        Public Function IsFhyo2Kingaku14Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku14Column)
        End Function
        
        Public Sub SetFhyo2Kingaku14Null()
            Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku14Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2Kingaku15Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku15Column)
        End Function
        
        Public Sub SetFhyo2Kingaku15Null()
            Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku15Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Amounts 18 and 19 both have helpers; as with every helper here, the result depends only
        ''' on DBNull, not on the value's sign or size.
        ''' </summary>
        Public Function IsFhyo2Kingaku18Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku18Column)
        End Function
        
        Public Sub SetFhyo2Kingaku18Null()
            Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku18Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo2Kingaku19Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku19Column)
        End Function
        
        Public Sub SetFhyo2Kingaku19Null()
            Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku19Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Last null check, for the last amount column. Nothing after Fhyo2Kingaku22 in the column
        ''' order has an IsNull helper.
        ''' </summary>
        Public Function IsFhyo2Kingaku22Null() As Boolean
            Return Me.IsNull(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku22Column)
        End Function
        
        ''' <summary>
        ''' Clearing amount 22 inside a row that is already in the table is allowed, because
        ''' Constraint1 covers only the two key columns.
        ''' </summary>
        Public Sub SetFhyo2Kingaku22Null()
            Me(Me.tableT_ShzFhyo2Ippan.Fhyo2Kingaku22Column) = Global.System.Convert.DBNull
        End Sub
    End Class
End Class
