Option Strict Off
Option Explicit On

'''<summary>
'''ShzKomonsakiEigyoSeisekiData の型付きデータセット（テーブル M_CmmKomonsakiEigyoSeiseki）。列は 008 の SQL と呼び出し側が読む列から。
'''</summary>
Partial Public Class ShzKomonsakiEigyoSeisekiData
    Inherits Global.System.Data.DataSet
    ''' <summary>
    ''' Holds the same text as the DataSetName assigned in InitClass; the two are separate literals.
    ''' </summary>
    Public Const TypeDataSetId As String = "ShzKomonsakiEigyoSeisekiData"
    
    ''' <summary>
    ''' Cached reference to the single M_CmmKomonsakiEigyoSeiseki table. InitVars reloads it by name
    ''' whenever the set is cloned or a table is removed.
    ''' </summary>
    Private tableM_CmmKomonsakiEigyoSeiseki As M_CmmKomonsakiEigyoSeisekiDataTable
    
    ''' <summary>
    ''' Builds the schema inside BeginInit/EndInit, then hooks SchemaChanged. The hook comes after
    ''' InitClass, so the initial Tables.Add never reaches the handler.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' The same delegate watches Tables and Relations. Only Remove actions lead to work; adding
        ' a table or relation leaves the cached field unchanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns the cached field rather than searching Tables. After the table is removed from the
    ''' set, SchemaChanged resets the field and this returns Nothing.
    ''' </summary>
    Public ReadOnly Property M_CmmKomonsakiEigyoSeiseki() As M_CmmKomonsakiEigyoSeisekiDataTable
        Get
            Return Me.tableM_CmmKomonsakiEigyoSeiseki
        End Get
    End Property
    
    ''' <summary>
    ''' Base-class hook that rebuilds the typed schema on a derived set. It uses the same InitClass
    ''' as the constructor.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' After the base clone, the new set's private field must be bound to its copied table, so
    ''' InitVars looks the table up by name. SchemaSerializationMode is then copied across
    ''' explicitly.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ShzKomonsakiEigyoSeisekiData = CType(MyBase.Clone,ShzKomonsakiEigyoSeisekiData)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Rebinds both the table field and the table's column fields.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks the table up by its fixed name. A missing table yields Nothing and skips the column
    ''' refresh, while a same-named table that is not the typed class makes the CType throw
    ''' InvalidCastException.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM_CmmKomonsakiEigyoSeiseki = CType(MyBase.Tables("M_CmmKomonsakiEigyoSeiseki"),M_CmmKomonsakiEigyoSeisekiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM_CmmKomonsakiEigyoSeiseki) Is Nothing) Then
                Me.tableM_CmmKomonsakiEigyoSeiseki.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Turns on constraint enforcement and case-sensitive comparison, so JimushoID "j1" and "J1"
    ''' form different keys. IncludeSchema makes serialized copies carry the schema.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ShzKomonsakiEigyoSeisekiData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM_CmmKomonsakiEigyoSeiseki = New M_CmmKomonsakiEigyoSeisekiDataTable()
        MyBase.Tables.Add(Me.tableM_CmmKomonsakiEigyoSeiseki)
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Calls InitVars only for Remove actions. Removing the table leaves the cached field Nothing,
    ''' because the lookup by name no longer finds it.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    Partial Public Class M_CmmKomonsakiEigyoSeisekiDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_CmmKomonsakiEigyoSeisekiRow)
        ''' <summary>
        ''' Column fields are assigned first by InitClass and then again by InitVars after a clone,
        ''' which looks each one up by its name.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Kisu is the third part of the row key together with JimushoID and NaibuID, so one
        ''' JimushoID and NaibuID pair can hold one row for each distinct Kisu.
        ''' </summary>
        Private columnKisu As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' KishuHiduke and KimatsuHiduke are nullable Date columns. Their row getters cast rather
        ''' than use NullReplace, so a DBNull value throws on read.
        ''' </summary>
        Private columnKishuHiduke As Global.System.Data.DataColumn
        
        Private columnKimatsuHiduke As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Uriagedaka through Shihonkin are Decimal columns with no column accessor and no row
        ''' property in this class. Code that reads or writes them must use the row's string indexer
        ''' or the table's Columns by name.
        ''' </summary>
        Private columnUriagedaka As Global.System.Data.DataColumn
        
        Private columnUriageSorieki As Global.System.Data.DataColumn
        
        Private columnEigyoRieki As Global.System.Data.DataColumn
        
        Private columnYakuinHoshu As Global.System.Data.DataColumn
        
        Private columnKeijoRieki As Global.System.Data.DataColumn
        
        Private columnZeibikimaeTokirieki As Global.System.Data.DataColumn
        
        Private columnKazeiShotoku As Global.System.Data.DataColumn
        
        Private columnHojinzeiShotokuzei As Global.System.Data.DataColumn
        
        Private columnJuminzei As Global.System.Data.DataColumn
        
        Private columnJigyozei As Global.System.Data.DataColumn
        
        Private columnShohizei As Global.System.Data.DataColumn
        
        Private columnKurikoshiKessonkin As Global.System.Data.DataColumn
        
        Private columnShisanTotal As Global.System.Data.DataColumn
        
        Private columnFusaiTotal As Global.System.Data.DataColumn
        
        Private columnShihonTotal As Global.System.Data.DataColumn
        
        Private columnShihonkin As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Jugyoinsu is an Integer column that is likewise reached only by name.
        ''' </summary>
        Private columnJugyoinsu As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' KazeiKbn is a String column with both a column accessor and an NStr-based row property.
        ''' </summary>
        Private columnKazeiKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' JigyoKbn1 to JigyoKbn5 and JigyoKbn6 are Boolean columns. Their row getters go through
        ''' NBool, and an IsJigyoKbnNNull method exists for each of them.
        ''' </summary>
        Private columnJigyoKbn1 As Global.System.Data.DataColumn
        
        Private columnJigyoKbn2 As Global.System.Data.DataColumn
        
        Private columnJigyoKbn3 As Global.System.Data.DataColumn
        
        Private columnJigyoKbn4 As Global.System.Data.DataColumn
        
        Private columnJigyoKbn5 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' KazeiUriage through Zeigakukani are Decimal columns that have both column accessors and
        ''' NDec-based row properties, unlike the Decimal columns declared above.
        ''' </summary>
        Private columnKazeiUriage As Global.System.Data.DataColumn
        
        Private columnKamikiKazeiUriage As Global.System.Data.DataColumn
        
        Private columnKamikiKyuyoShiharaiGaku As Global.System.Data.DataColumn
        
        Private columnKariukeShohizei As Global.System.Data.DataColumn
        
        Private columnKazeiShiire As Global.System.Data.DataColumn
        
        Private columnSetsubitoshi As Global.System.Data.DataColumn
        
        Private columnKaribaraiShohizei As Global.System.Data.DataColumn
        
        Private columnZeigakuHonsoku As Global.System.Data.DataColumn
        
        Private columnZeigakukani As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TokkiJiko is a String column; JigyoKbn6 follows it in creation order, so its ordinal
        ''' does not sit next to JigyoKbn5.
        ''' </summary>
        Private columnTokkiJiko As Global.System.Data.DataColumn
        
        Private columnJigyoKbn6 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' RowVersion, LastUpdateUserID and LastUpdateTime come last in the column order. Only
        ''' LastUpdateUserID has a column accessor and a row property.
        ''' </summary>
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table before InitClass, because DataSet.InitVars locates the table only by
        ''' this name.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "M_CmmKomonsakiEigyoSeiseki"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies naming and sizing from an existing table that must belong to a DataSet, because
        ''' its DataSet's settings are compared. CaseSensitive, Locale and Namespace are copied only
        ''' when they differ from the owning set. No columns are created here.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' The comparison uses culture-name strings, so a table whose locale is "en-US" inside
            ' a set whose locale is "ja-JP" gets its own Locale copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Each accessor returns the cached field. Row properties read ColumnName through these
        ''' accessors, so a Nothing field breaks every row property for that column.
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
        ''' Part of the primary key. The row's Kisu and NKisu properties both read their column name
        ''' here.
        ''' </summary>
        Public ReadOnly Property KisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKisu
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the KishuHiduke property and by IsKishuHidukeNull, which callers should consult
        ''' before reading the Date getter.
        ''' </summary>
        Public ReadOnly Property KishuHidukeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKishuHiduke
            End Get
        End Property
        
        Public ReadOnly Property KimatsuHidukeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKimatsuHiduke
            End Get
        End Property
        
        ''' <summary>
        ''' KazeiKbn is not part of the key and allows DBNull, which IsKazeiKbnNull detects.
        ''' </summary>
        Public ReadOnly Property KazeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiKbn
            End Get
        End Property
        
        ''' <summary>
        ''' JigyoKbn1Column through JigyoKbn5Column back the matching Boolean row properties and
        ''' their Is...Null checks.
        ''' </summary>
        Public ReadOnly Property JigyoKbn1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKbn1
            End Get
        End Property
        
        Public ReadOnly Property JigyoKbn2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKbn2
            End Get
        End Property
        
        Public ReadOnly Property JigyoKbn3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKbn3
            End Get
        End Property
        
        Public ReadOnly Property JigyoKbn4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKbn4
            End Get
        End Property
        
        Public ReadOnly Property JigyoKbn5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKbn5
            End Get
        End Property
        
        ''' <summary>
        ''' KazeiUriageColumn serves both the Decimal KazeiUriage property and the raw Object
        ''' NKazeiUriage property on the row.
        ''' </summary>
        Public ReadOnly Property KazeiUriageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage
            End Get
        End Property
        
        Public ReadOnly Property KamikiKazeiUriageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamikiKazeiUriage
            End Get
        End Property
        
        Public ReadOnly Property KamikiKyuyoShiharaiGakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKamikiKyuyoShiharaiGaku
            End Get
        End Property
        
        Public ReadOnly Property KariukeShohizeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKariukeShohizei
            End Get
        End Property
        
        Public ReadOnly Property KazeiShiireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiShiire
            End Get
        End Property
        
        Public ReadOnly Property SetsubitoshiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSetsubitoshi
            End Get
        End Property
        
        Public ReadOnly Property KaribaraiShohizeiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaribaraiShohizei
            End Get
        End Property
        
        Public ReadOnly Property ZeigakuHonsokuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeigakuHonsoku
            End Get
        End Property
        
        Public ReadOnly Property ZeigakukaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeigakukani
            End Get
        End Property
        
        Public ReadOnly Property TokkiJikoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokkiJiko
            End Get
        End Property
        
        ''' <summary>
        ''' JigyoKbn6Column is declared after the tax-amount accessors, matching its late position
        ''' in InitClass.
        ''' </summary>
        Public ReadOnly Property JigyoKbn6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKbn6
            End Get
        End Property
        
        ''' <summary>
        ''' LastUpdateUserIDColumn is the only accessor among the trailing audit columns. RowVersion
        ''' and LastUpdateTime are reached through Columns by name.
        ''' </summary>
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property
        
        ''' <summary>
        ''' Mirrors Rows.Count, which includes rows marked Deleted until AcceptChanges removes them.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Zero-based typed indexer. An index outside 0 to Count-1 raises the exception thrown by
        ''' Rows, and the cast relies on NewRowFromBuilder having created typed rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_CmmKomonsakiEigyoSeisekiRow
            Get
                Return CType(Me.Rows(index),M_CmmKomonsakiEigyoSeisekiRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Adds a row obtained from NewM_CmmKomonsakiEigyoSeisekiRow. For example, with JimushoID
        ''' "J1" and NaibuID 4, rows with Kisu 12 and Kisu 13 can both be added, but a second row
        ''' with Kisu 12 throws ConstraintException.
        ''' </summary>
        Public Overloads Sub AddM_CmmKomonsakiEigyoSeisekiRow(ByVal row As M_CmmKomonsakiEigyoSeisekiRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The base clone copies structure without rows. InitVars then repoints every cached column
        ''' field at the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_CmmKomonsakiEigyoSeisekiDataTable = CType(MyBase.Clone,M_CmmKomonsakiEigyoSeisekiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base Clone and Copy create this typed class instead of a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_CmmKomonsakiEigyoSeisekiDataTable()
        End Function
        
        ''' <summary>
        ''' Reloads every column field by name, including those with no public accessor. A name
        ''' missing from Columns sets that field to Nothing without raising an error.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnKisu = MyBase.Columns("Kisu")
            Me.columnKishuHiduke = MyBase.Columns("KishuHiduke")
            Me.columnKimatsuHiduke = MyBase.Columns("KimatsuHiduke")
            Me.columnUriagedaka = MyBase.Columns("Uriagedaka")
            Me.columnUriageSorieki = MyBase.Columns("UriageSorieki")
            Me.columnEigyoRieki = MyBase.Columns("EigyoRieki")
            Me.columnYakuinHoshu = MyBase.Columns("YakuinHoshu")
            Me.columnKeijoRieki = MyBase.Columns("KeijoRieki")
            Me.columnZeibikimaeTokirieki = MyBase.Columns("ZeibikimaeTokirieki")
            Me.columnKazeiShotoku = MyBase.Columns("KazeiShotoku")
            Me.columnHojinzeiShotokuzei = MyBase.Columns("HojinzeiShotokuzei")
            Me.columnJuminzei = MyBase.Columns("Juminzei")
            Me.columnJigyozei = MyBase.Columns("Jigyozei")
            Me.columnShohizei = MyBase.Columns("Shohizei")
            Me.columnKurikoshiKessonkin = MyBase.Columns("KurikoshiKessonkin")
            Me.columnShisanTotal = MyBase.Columns("ShisanTotal")
            Me.columnFusaiTotal = MyBase.Columns("FusaiTotal")
            Me.columnShihonTotal = MyBase.Columns("ShihonTotal")
            Me.columnShihonkin = MyBase.Columns("Shihonkin")
            Me.columnJugyoinsu = MyBase.Columns("Jugyoinsu")
            Me.columnKazeiKbn = MyBase.Columns("KazeiKbn")
            Me.columnJigyoKbn1 = MyBase.Columns("JigyoKbn1")
            Me.columnJigyoKbn2 = MyBase.Columns("JigyoKbn2")
            Me.columnJigyoKbn3 = MyBase.Columns("JigyoKbn3")
            Me.columnJigyoKbn4 = MyBase.Columns("JigyoKbn4")
            Me.columnJigyoKbn5 = MyBase.Columns("JigyoKbn5")
            Me.columnKazeiUriage = MyBase.Columns("KazeiUriage")
            Me.columnKamikiKazeiUriage = MyBase.Columns("KamikiKazeiUriage")
            Me.columnKamikiKyuyoShiharaiGaku = MyBase.Columns("KamikiKyuyoShiharaiGaku")
            Me.columnKariukeShohizei = MyBase.Columns("KariukeShohizei")
            Me.columnKazeiShiire = MyBase.Columns("KazeiShiire")
            Me.columnSetsubitoshi = MyBase.Columns("Setsubitoshi")
            Me.columnKaribaraiShohizei = MyBase.Columns("KaribaraiShohizei")
            Me.columnZeigakuHonsoku = MyBase.Columns("ZeigakuHonsoku")
            Me.columnZeigakukani = MyBase.Columns("Zeigakukani")
            Me.columnTokkiJiko = MyBase.Columns("TokkiJiko")
            Me.columnJigyoKbn6 = MyBase.Columns("JigyoKbn6")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
        ''' <summary>
        ''' The order of the Add calls fixes the ordinals, from JimushoID at 0 to LastUpdateTime
        ''' last. Reading columns by position depends on this exact order, including JimushoID's
        ''' placement after TokkiJiko. All columns map as XML elements with no expression.
        ''' </summary>
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            ' Kisu is created as Integer and later made non-nullable, because it is part of the
            ' key.
            Me.columnKisu = New Global.System.Data.DataColumn("Kisu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKisu)
            ' Date-typed columns accept only Date values or DBNull. Their typed getters cannot
            ' return DBNull, so they throw on it instead.
            Me.columnKishuHiduke = New Global.System.Data.DataColumn("KishuHiduke", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKishuHiduke)
            Me.columnKimatsuHiduke = New Global.System.Data.DataColumn("KimatsuHiduke", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKimatsuHiduke)
            ' Each Decimal column created from here onward accepts DBNull, since only the three
            ' key columns are marked non-nullable below.
            Me.columnUriagedaka = New Global.System.Data.DataColumn("Uriagedaka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriagedaka)
            Me.columnUriageSorieki = New Global.System.Data.DataColumn("UriageSorieki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUriageSorieki)
            Me.columnEigyoRieki = New Global.System.Data.DataColumn("EigyoRieki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEigyoRieki)
            Me.columnYakuinHoshu = New Global.System.Data.DataColumn("YakuinHoshu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYakuinHoshu)
            Me.columnKeijoRieki = New Global.System.Data.DataColumn("KeijoRieki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeijoRieki)
            Me.columnZeibikimaeTokirieki = New Global.System.Data.DataColumn("ZeibikimaeTokirieki", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeibikimaeTokirieki)
            Me.columnKazeiShotoku = New Global.System.Data.DataColumn("KazeiShotoku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShotoku)
            Me.columnHojinzeiShotokuzei = New Global.System.Data.DataColumn("HojinzeiShotokuzei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojinzeiShotokuzei)
            Me.columnJuminzei = New Global.System.Data.DataColumn("Juminzei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJuminzei)
            Me.columnJigyozei = New Global.System.Data.DataColumn("Jigyozei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyozei)
            Me.columnShohizei = New Global.System.Data.DataColumn("Shohizei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei)
            Me.columnKurikoshiKessonkin = New Global.System.Data.DataColumn("KurikoshiKessonkin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKurikoshiKessonkin)
            Me.columnShisanTotal = New Global.System.Data.DataColumn("ShisanTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShisanTotal)
            Me.columnFusaiTotal = New Global.System.Data.DataColumn("FusaiTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFusaiTotal)
            Me.columnShihonTotal = New Global.System.Data.DataColumn("ShihonTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonTotal)
            Me.columnShihonkin = New Global.System.Data.DataColumn("Shihonkin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonkin)
            ' Jugyoinsu is created as Integer, unlike the Decimal columns around it.
            Me.columnJugyoinsu = New Global.System.Data.DataColumn("Jugyoinsu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJugyoinsu)
            ' KazeiKbn is created as String, not as a number.
            Me.columnKazeiKbn = New Global.System.Data.DataColumn("KazeiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiKbn)
            ' JigyoKbn columns are Boolean and nullable, so a row can hold True, False or DBNull
            ' in each of them.
            Me.columnJigyoKbn1 = New Global.System.Data.DataColumn("JigyoKbn1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKbn1)
            Me.columnJigyoKbn2 = New Global.System.Data.DataColumn("JigyoKbn2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKbn2)
            Me.columnJigyoKbn3 = New Global.System.Data.DataColumn("JigyoKbn3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKbn3)
            Me.columnJigyoKbn4 = New Global.System.Data.DataColumn("JigyoKbn4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKbn4)
            Me.columnJigyoKbn5 = New Global.System.Data.DataColumn("JigyoKbn5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKbn5)
            Me.columnKazeiUriage = New Global.System.Data.DataColumn("KazeiUriage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriage)
            Me.columnKamikiKazeiUriage = New Global.System.Data.DataColumn("KamikiKazeiUriage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamikiKazeiUriage)
            Me.columnKamikiKyuyoShiharaiGaku = New Global.System.Data.DataColumn("KamikiKyuyoShiharaiGaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKamikiKyuyoShiharaiGaku)
            Me.columnKariukeShohizei = New Global.System.Data.DataColumn("KariukeShohizei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKariukeShohizei)
            Me.columnKazeiShiire = New Global.System.Data.DataColumn("KazeiShiire", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiShiire)
            Me.columnSetsubitoshi = New Global.System.Data.DataColumn("Setsubitoshi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSetsubitoshi)
            Me.columnKaribaraiShohizei = New Global.System.Data.DataColumn("KaribaraiShohizei", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaribaraiShohizei)
            Me.columnZeigakuHonsoku = New Global.System.Data.DataColumn("ZeigakuHonsoku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeigakuHonsoku)
            Me.columnZeigakukani = New Global.System.Data.DataColumn("Zeigakukani", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeigakukani)
            ' TokkiJiko is a free String column created between the Decimal amounts and JigyoKbn6.
            Me.columnTokkiJiko = New Global.System.Data.DataColumn("TokkiJiko", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokkiJiko)
            ' JigyoKbn6 is added here, after TokkiJiko, so it is not adjacent to JigyoKbn5 in the
            ' column order.
            Me.columnJigyoKbn6 = New Global.System.Data.DataColumn("JigyoKbn6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKbn6)
            ' RowVersion holds a byte array and has no typed row property.
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            ' The True argument makes JimushoID, NaibuID and Kisu the primary key, so Rows.Find
            ' takes those three values in that order.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID, Me.columnKisu}, true))
            ' The key columns are set non-nullable, so a row missing JimushoID, NaibuID or Kisu
            ' cannot be added to the table.
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            Me.columnKisu.AllowDBNull = false
            Me.CaseSensitive = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row with defaults for every column. It enters the table only
        ''' through AddM_CmmKomonsakiEigyoSeisekiRow.
        ''' </summary>
        Public Function NewM_CmmKomonsakiEigyoSeisekiRow() As M_CmmKomonsakiEigyoSeisekiRow
            Return CType(Me.NewRow,M_CmmKomonsakiEigyoSeisekiRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow routes through this method, so every row created by the table is an
        ''' M_CmmKomonsakiEigyoSeisekiRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_CmmKomonsakiEigyoSeisekiRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base which row class to use when building typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_CmmKomonsakiEigyoSeisekiRow)
        End Function
        
        ''' <summary>
        ''' Removes the row outright rather than marking it Deleted, so no pending delete is left
        ''' for an update to apply.
        ''' </summary>
        Public Sub RemoveM_CmmKomonsakiEigyoSeisekiRow(ByVal row As M_CmmKomonsakiEigyoSeisekiRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    Partial Public Class M_CmmKomonsakiEigyoSeisekiRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Owning table captured at construction. Every property takes its column name from this
        ''' table's accessors.
        ''' </summary>
        Private tableM_CmmKomonsakiEigyoSeiseki As M_CmmKomonsakiEigyoSeisekiDataTable
        
        ''' <summary>
        ''' Built by the table's NewRowFromBuilder, whose table is this typed class, so the cast
        ''' succeeds on that path.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_CmmKomonsakiEigyoSeiseki = CType(Me.Table,M_CmmKomonsakiEigyoSeisekiDataTable)
        End Sub
        
        ''' <summary>
        ''' Raw Object access to JimushoID; DBNull is returned as it is and assigned values are
        ''' stored unconverted.
        ''' </summary>
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiEigyoSeiseki.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEigyoSeiseki.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of JimushoID through NullReplace.NStr. Writing a new value on a row in the
        ''' table changes the row's key.
        ''' </summary>
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmKomonsakiEigyoSeiseki.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEigyoSeiseki.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Object access to NaibuID, for callers that must distinguish DBNull from the Integer
        ''' returned by NaibuID.
        ''' </summary>
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiEigyoSeiseki.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEigyoSeiseki.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer view of NaibuID through NullReplace.NInt. It is the middle part of the row key.
        ''' </summary>
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_CmmKomonsakiEigyoSeiseki.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEigyoSeiseki.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Object access to Kisu, the third key column.
        ''' </summary>
        Public Property NKisu() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiEigyoSeiseki.KisuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEigyoSeiseki.KisuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer view of Kisu through NInt. If setting it makes the row's key match another
        ''' row's, ConstraintException is thrown unless the row is inside an edit.
        ''' </summary>
        Public Property Kisu() As Integer
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_CmmKomonsakiEigyoSeiseki.KisuColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEigyoSeiseki.KisuColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date getter that casts directly instead of going through NullReplace. The setter takes a
        ''' Date, so it cannot store DBNull; clearing the column needs the row's indexer with
        ''' DBNull.Value.
        ''' </summary>
        Public Property KishuHiduke() As Date
            Get
                Try 
                    ' On DBNull this CType throws InvalidCastException, which the Catch turns into
                    ' StrongTypingException. Callers avoid that by checking IsKishuHidukeNull
                    ' first.
                    Return CType(Me(Me.tableM_CmmKomonsakiEigyoSeiseki.KishuHidukeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    ' The message states that the column value is DBNull, and the original
                    ' InvalidCastException is kept as the inner exception.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmKomonsakiEigyoSeiseki' にある列 'KishuHiduke' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEigyoSeiseki.KishuHidukeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same casting pattern as KishuHiduke: a DBNull value throws StrongTypingException, and
        ''' IsKimatsuHidukeNull is the check to make before reading.
        ''' </summary>
        Public Property KimatsuHiduke() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_CmmKomonsakiEigyoSeiseki.KimatsuHidukeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmKomonsakiEigyoSeiseki' にある列 'KimatsuHiduke' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEigyoSeiseki.KimatsuHidukeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of KazeiKbn through NStr. IsKazeiKbnNull tells whether the stored value is
        ''' DBNull.
        ''' </summary>
        Public Property KazeiKbn() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmKomonsakiEigyoSeiseki.KazeiKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEigyoSeiseki.KazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view through NullReplace.NBool. What a DBNull flag reads as depends on NBool, so
        ''' IsJigyoKbn1Null is the way to tell an unset flag from a set one; JigyoKbn2 to JigyoKbn5
        ''' work the same way.
        ''' </summary>
        Public Property JigyoKbn1() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_CmmKomonsakiEigyoSeiseki.JigyoKbn1Column.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEigyoSeiseki.JigyoKbn1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKbn2() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_CmmKomonsakiEigyoSeiseki.JigyoKbn2Column.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEigyoSeiseki.JigyoKbn2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKbn3() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_CmmKomonsakiEigyoSeiseki.JigyoKbn3Column.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEigyoSeiseki.JigyoKbn3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKbn4() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_CmmKomonsakiEigyoSeiseki.JigyoKbn4Column.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEigyoSeiseki.JigyoKbn4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKbn5() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_CmmKomonsakiEigyoSeiseki.JigyoKbn5Column.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEigyoSeiseki.JigyoKbn5Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Object access to KazeiUriage, the only Decimal column with an Object-typed twin
        ''' property.
        ''' </summary>
        Public Property NKazeiUriage() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiEigyoSeiseki.KazeiUriageColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEigyoSeiseki.KazeiUriageColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of KazeiUriage through NullReplace.NDec. The setter always stores a
        ''' Decimal, never DBNull.
        ''' </summary>
        Public Property KazeiUriage() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_CmmKomonsakiEigyoSeiseki.KazeiUriageColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEigyoSeiseki.KazeiUriageColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KamikiKazeiUriage through Zeigakukani follow the same NDec read and direct write
        ''' pattern, each with its own Is...Null check.
        ''' </summary>
        Public Property KamikiKazeiUriage() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_CmmKomonsakiEigyoSeiseki.KamikiKazeiUriageColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEigyoSeiseki.KamikiKazeiUriageColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamikiKyuyoShiharaiGaku() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_CmmKomonsakiEigyoSeiseki.KamikiKyuyoShiharaiGakuColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEigyoSeiseki.KamikiKyuyoShiharaiGakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariukeShohizei() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_CmmKomonsakiEigyoSeiseki.KariukeShohizeiColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEigyoSeiseki.KariukeShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiShiire() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_CmmKomonsakiEigyoSeiseki.KazeiShiireColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEigyoSeiseki.KazeiShiireColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Setsubitoshi() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_CmmKomonsakiEigyoSeiseki.SetsubitoshiColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEigyoSeiseki.SetsubitoshiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KaribaraiShohizei() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_CmmKomonsakiEigyoSeiseki.KaribaraiShohizeiColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEigyoSeiseki.KaribaraiShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeigakuHonsoku() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_CmmKomonsakiEigyoSeiseki.ZeigakuHonsokuColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEigyoSeiseki.ZeigakuHonsokuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Zeigakukani() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_CmmKomonsakiEigyoSeiseki.ZeigakukaniColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEigyoSeiseki.ZeigakukaniColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of TokkiJiko through NStr. IsTokkiJikoNull reports whether the stored value
        ''' is DBNull.
        ''' </summary>
        Public Property TokkiJiko() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmKomonsakiEigyoSeiseki.TokkiJikoColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEigyoSeiseki.TokkiJikoColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of JigyoKbn6 through NBool, following the same pattern as JigyoKbn1 to
        ''' JigyoKbn5 despite its later column position.
        ''' </summary>
        Public Property JigyoKbn6() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_CmmKomonsakiEigyoSeiseki.JigyoKbn6Column.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEigyoSeiseki.JigyoKbn6Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of LastUpdateUserID through NStr. This is the only audit column with a typed
        ''' row property.
        ''' </summary>
        Public Property LastUpdateUserID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmKomonsakiEigyoSeiseki.LastUpdateUserIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiEigyoSeiseki.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tests for DBNull through the DataColumn object. Check this before reading KishuHiduke,
        ''' whose getter throws on DBNull.
        ''' </summary>
        Public Function IsKishuHidukeNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiEigyoSeiseki.KishuHidukeColumn)
        End Function
        
        ''' <summary>
        ''' Guard for KimatsuHiduke, whose getter throws StrongTypingException when the value is
        ''' DBNull.
        ''' </summary>
        Public Function IsKimatsuHidukeNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiEigyoSeiseki.KimatsuHidukeColumn)
        End Function
        
        ''' <summary>
        ''' Reports DBNull in KazeiKbn, which the NStr-based getter may not make visible on its own.
        ''' </summary>
        Public Function IsKazeiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiEigyoSeiseki.KazeiKbnColumn)
        End Function
        
        ''' <summary>
        ''' JigyoKbn1 through JigyoKbn6 each have a null test like this one, for telling DBNull
        ''' apart from the Boolean the getter returns.
        ''' </summary>
        Public Function IsJigyoKbn1Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiEigyoSeiseki.JigyoKbn1Column)
        End Function
        
        Public Function IsJigyoKbn2Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiEigyoSeiseki.JigyoKbn2Column)
        End Function
        
        Public Function IsJigyoKbn3Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiEigyoSeiseki.JigyoKbn3Column)
        End Function
        
        Public Function IsJigyoKbn4Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiEigyoSeiseki.JigyoKbn4Column)
        End Function
        
        Public Function IsJigyoKbn5Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiEigyoSeiseki.JigyoKbn5Column)
        End Function
        
        ''' <summary>
        ''' The Decimal amount columns with row properties each have a test like this, for telling
        ''' DBNull apart from the NDec result.
        ''' </summary>
        Public Function IsKazeiUriageNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiEigyoSeiseki.KazeiUriageColumn)
        End Function
        
        Public Function IsKamikiKazeiUriageNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiEigyoSeiseki.KamikiKazeiUriageColumn)
        End Function
        
        Public Function IsKamikiKyuyoShiharaiGakuNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiEigyoSeiseki.KamikiKyuyoShiharaiGakuColumn)
        End Function
        
        Public Function IsKariukeShohizeiNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiEigyoSeiseki.KariukeShohizeiColumn)
        End Function
        
        ''' <summary>
        ''' Same DBNull test for KazeiShiire, read through its column object.
        ''' </summary>
        Public Function IsKazeiShiireNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiEigyoSeiseki.KazeiShiireColumn)
        End Function
        
        Public Function IsSetsubitoshiNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiEigyoSeiseki.SetsubitoshiColumn)
        End Function
        
        Public Function IsKaribaraiShohizeiNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiEigyoSeiseki.KaribaraiShohizeiColumn)
        End Function
        
        Public Function IsZeigakuHonsokuNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiEigyoSeiseki.ZeigakuHonsokuColumn)
        End Function
        
        ''' <summary>
        ''' Same DBNull test for Zeigakukani, read through its column object.
        ''' </summary>
        Public Function IsZeigakukaniNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiEigyoSeiseki.ZeigakukaniColumn)
        End Function
        
        ''' <summary>
        ''' Reports DBNull in TokkiJiko, the nullable free-text column.
        ''' </summary>
        Public Function IsTokkiJikoNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiEigyoSeiseki.TokkiJikoColumn)
        End Function
        
        ''' <summary>
        ''' Reports DBNull in JigyoKbn6, the last of the Boolean flags.
        ''' </summary>
        Public Function IsJigyoKbn6Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiEigyoSeiseki.JigyoKbn6Column)
        End Function
    End Class
End Class
