Option Strict Off
Option Explicit On

'''<summary>
'''ShzKomonsakiInfoData の型付きデータセット（テーブル M_CmmKomonsakiInfo）。列は 008 の SQL と呼び出し側が読む列から。
'''</summary>
Partial Public Class ShzKomonsakiInfoData
    Inherits Global.System.Data.DataSet
    ''' <summary>
    ''' A Const holding the same text that InitClass assigns to DataSetName. Because it is a Const,
    ''' other assemblies compiled against it copy the value in at build time, so a change here
    ''' reaches them only after they are rebuilt. Changing this constant does not change
    ''' DataSetName, and changing DataSetName does not change this constant.
    ''' </summary>
    Public Const TypeDataSetId As String = "ShzKomonsakiInfoData"
    
    ''' <summary>
    ''' Typed handle on the set's single table. InitClass creates it and adds it to Tables. InitVars
    ''' later re-reads it from Tables by the name "M_CmmKomonsakiInfo", so after a removal or a
    ''' Clone this field follows whatever Tables holds under that name, and it can become Nothing.
    ''' </summary>
    Private tableM_CmmKomonsakiInfo As M_CmmKomonsakiInfoDataTable
    
    ''' <summary>
    ''' Builds the whole schema between BeginInit and EndInit, so the table, its columns and its key
    ''' constraint are finished as one initialisation. The schema-change handler is attached only
    ''' after InitClass, so adding the table during setup raises no SchemaChanged call.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One delegate serves both Tables and Relations. Removing either a table or a relation
        ' sends control through SchemaChanged into InitVars, which re-reads the table field. This
        ' class creates no relations itself, so the Relations hookup only acts when relations are
        ' added to and removed from the set from outside.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        ' Closes the block opened by BeginInit; initialisation work that was pending for the table
        ' added in InitClass is completed here instead of as each piece was added.
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns the cached field rather than looking the table up in Tables each time. It is Nothing
    ''' once the table has been removed from the set, because SchemaChanged then rebinds the field
    ''' to Nothing. Code that works with a set whose tables may be changed elsewhere should check
    ''' for Nothing before using it.
    ''' </summary>
    Public ReadOnly Property M_CmmKomonsakiInfo() As M_CmmKomonsakiInfoDataTable
        Get
            Return Me.tableM_CmmKomonsakiInfo
        End Get
    End Property
    
    ''' <summary>
    ''' Override that the base DataSet calls when a derived set must rebuild its own schema. It
    ''' repeats InitClass inside BeginInit/EndInit but, unlike New, attaches no SchemaChanged
    ''' handler. A set built through this path therefore does not rebind its table field after a
    ''' table or relation is removed.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone copies structure only, not rows, into a new ShzKomonsakiInfoData. The table
    ''' objects the copy ends up holding need not be the ones its own constructor created, so
    ''' without the InitVars call the clone's typed field could point at a table it no longer
    ''' contains. The serialisation mode is then carried over explicitly.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base clone builds an instance of the runtime type of Me, so this CType succeeds for
        ' this class and for any class derived from it.
        Dim cln As ShzKomonsakiInfoData = CType(MyBase.Clone,ShzKomonsakiInfoData)
        ' Runs InitVars(True) on the copy: first the set's table field, then that table's column
        ' fields, so both layers point at objects the clone actually holds.
        cln.InitVars
        ' Set explicitly on the copy, so the clone serialises its schema the same way as the
        ' original whatever the base copy carried over.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Parameterless overload used by Clone and SchemaChanged; it always asks for the column fields
    ''' to be rebound as well.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Re-reads state after the contents of Tables change. The table is found by its fixed name. If
    ''' a table with that name exists but is not a M_CmmKomonsakiInfoDataTable, the CType throws
    ''' InvalidCastException. If no such table exists, the field becomes Nothing. With initTable
    ''' False, only this set-level field is refreshed and the column fields are left as they were.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Tables(name) returns Nothing for an unknown name instead of throwing, which is how a
        ' removed table turns the field into Nothing.
        Me.tableM_CmmKomonsakiInfo = CType(MyBase.Tables("M_CmmKomonsakiInfo"),M_CmmKomonsakiInfoDataTable)
        If (initTable = true) Then
            ' This Nothing check lets SchemaChanged call InitVars after the table itself was
            ' removed: the field becomes Nothing and no column rebinding is attempted on a missing
            ' table.
            If (Not (Me.tableM_CmmKomonsakiInfo) Is Nothing) Then
                Me.tableM_CmmKomonsakiInfo.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the set-level options and adds the one table. New and InitializeDerivedDataSet both
    ''' call it on a fresh instance. A second call on the same instance would add another table
    ''' named M_CmmKomonsakiInfo, and DataTableCollection rejects that name with
    ''' DuplicateNameException.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ShzKomonsakiInfoData"
        Me.Prefix = ""
        ' With EnforceConstraints True, the table's key (JimushoID, NaibuID) and its non-null
        ' rules are checked on every Add and on every edit. If a caller sets it to False for a
        ' bulk load, any violations surface as a ConstraintException at the moment it is set back
        ' to True.
        Me.EnforceConstraints = true
        ' IncludeSchema means that serialising the set writes the table and column definitions
        ' along with the data.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The table's public constructor runs its own InitClass, so all columns and the key
        ' constraint exist before the table joins Tables.
        Me.tableM_CmmKomonsakiInfo = New M_CmmKomonsakiInfoDataTable()
        ' Adding the table here happens before the SchemaChanged handler is attached in New, so
        ' the Add raises no callback.
        MyBase.Tables.Add(Me.tableM_CmmKomonsakiInfo)
        ' Matches the table's own CaseSensitive setting. String comparisons, including uniqueness
        ' checks on JimushoID, treat "A" and "a" as different values.
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Acts only on Remove, because only a removal can leave the field pointing at a table no
    ''' longer in Tables. Add and Refresh actions pass through unchanged, so a table added later
    ''' under the same name is not picked up until InitVars runs for another reason, such as Clone.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    Partial Public Class M_CmmKomonsakiInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of M_CmmKomonsakiInfoRow)
        ''' <summary>
        ''' Every column field is assigned twice. InitClass creates the DataColumn with its .NET
        ''' type, and InitVars later re-reads it from Columns by name. The name strings in the two
        ''' places must match; a name that InitVars does not find leaves its field Nothing. Only
        ''' some fields have a public Column property; the others are reachable through Columns by
        ''' name.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' NaibuID is an Integer column and, together with JimushoID, forms the table's primary key
        ''' set up at the end of InitClass; both key columns reject DBNull.
        ''' </summary>
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnKomonsakiID As Global.System.Data.DataColumn
        
        Private columnKomonsakiName As Global.System.Data.DataColumn
        
        Private columnHojinKojinKbn As Global.System.Data.DataColumn
        
        Private columnFukushaKbn As Global.System.Data.DataColumn
        
        Private columnShuseishinkokuKbn As Global.System.Data.DataColumn
        
        Private columnFukusuJigyoKbn As Global.System.Data.DataColumn
        
        Private columnParentKbn As Global.System.Data.DataColumn
        
        Private columnParentNaibuID As Global.System.Data.DataColumn
        
        Private columnZennenNaibuID As Global.System.Data.DataColumn
        
        Private columnGroupID As Global.System.Data.DataColumn
        
        Private columnHyojiName As Global.System.Data.DataColumn
        
        Private columnKomonsakiNameFurigana As Global.System.Data.DataColumn
        
        Private columnKensakukey As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' FromJigyoNendo and ToJigyoNendo are Date columns. Unlike the String, Boolean, Integer
        ''' and Decimal columns with typed row properties, their row getters cast the cell directly
        ''' and throw on DBNull.
        ''' </summary>
        Private columnFromJigyoNendo As Global.System.Data.DataColumn
        
        Private columnToJigyoNendo As Global.System.Data.DataColumn
        
        Private columnYago As Global.System.Data.DataColumn
        
        Private columnYagoFurigana As Global.System.Data.DataColumn
        
        Private columnZipCode As Global.System.Data.DataColumn
        
        Private columnAddress1 As Global.System.Data.DataColumn
        
        Private columnAddress2 As Global.System.Data.DataColumn
        
        Private columnAddressFurigana1 As Global.System.Data.DataColumn
        
        Private columnAddressFurigana2 As Global.System.Data.DataColumn
        
        Private columnTel1 As Global.System.Data.DataColumn
        
        Private columnTel2 As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnDaihyoshaName As Global.System.Data.DataColumn
        
        Private columnDaihyoshaNameFurigana As Global.System.Data.DataColumn
        
        Private columnDaihyoshaZipCode As Global.System.Data.DataColumn
        
        Private columnDaihyoshaAddress1 As Global.System.Data.DataColumn
        
        Private columnDaihyoshaAddress2 As Global.System.Data.DataColumn
        
        Private columnDaihyoshaAddressFurigana1 As Global.System.Data.DataColumn
        
        Private columnDaihyoshaAddressFurigana2 As Global.System.Data.DataColumn
        
        Private columnDaihyoshaTel As Global.System.Data.DataColumn
        
        Private columnDaihyoshaKeitaiTel As Global.System.Data.DataColumn
        
        Private columnJigyoShumoku As Global.System.Data.DataColumn
        
        Private columnHomePageAddress As Global.System.Data.DataColumn
        
        Private columnMailAddress As Global.System.Data.DataColumn
        
        Private columnKanyoZeirishi As Global.System.Data.DataColumn
        
        Private columnKanyoZeirishiTel As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TantoshaID1 to TantoshaID3 and TantoshaName1 to TantoshaName3 are three String pairs.
        ''' The row class gives them no typed properties, so they can be reached only through the
        ''' row indexer by column name.
        ''' </summary>
        Private columnTantoshaID1 As Global.System.Data.DataColumn
        
        Private columnTantoshaName1 As Global.System.Data.DataColumn
        
        Private columnTantoshaID2 As Global.System.Data.DataColumn
        
        Private columnTantoshaName2 As Global.System.Data.DataColumn
        
        Private columnTantoshaID3 As Global.System.Data.DataColumn
        
        Private columnTantoshaName3 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' KanyoStartDate, KanyoEndDate and SetsuritsuDate are Date columns without row properties;
        ''' read them through the row indexer and test them with IsNull before casting.
        ''' </summary>
        Private columnKanyoStartDate As Global.System.Data.DataColumn
        
        Private columnKanyoEndDate As Global.System.Data.DataColumn
        
        Private columnSetsuritsuDate As Global.System.Data.DataColumn
        
        Private columnKisu As Global.System.Data.DataColumn
        
        Private columnFromKazeiKikan As Global.System.Data.DataColumn
        
        Private columnToKazeiKikan As Global.System.Data.DataColumn
        
        Private columnShimebiMonth As Global.System.Data.DataColumn
        
        Private columnShimebiDay As Global.System.Data.DataColumn
        
        Private columnJigyoTsukisu As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Shihonkin, ShihonTsumitatekin, HakkoKabusu and HakkozumiKabusu are Decimal columns, so
        ''' stored values keep exact decimal digits rather than binary floating-point
        ''' approximations.
        ''' </summary>
        Private columnShihonkin As Global.System.Data.DataColumn
        
        Private columnShihonTsumitatekin As Global.System.Data.DataColumn
        
        Private columnHakkoKabusu As Global.System.Data.DataColumn
        
        Private columnHakkozumiKabusu As Global.System.Data.DataColumn
        
        Private columnTodofuken As Global.System.Data.DataColumn
        
        Private columnTeishutsusakiZeimushoCode As Global.System.Data.DataColumn
        
        Private columnTeishutsusakiZeimushoName As Global.System.Data.DataColumn
        
        Private columnSeiriCode As Global.System.Data.DataColumn
        
        Private columnTodofukenZeiJimushoCode As Global.System.Data.DataColumn
        
        Private columnTodofukenZeiJimushoName As Global.System.Data.DataColumn
        
        Private columnShikuchosonYakubaCode As Global.System.Data.DataColumn
        
        Private columnShikuchosonYakubaName As Global.System.Data.DataColumn
        
        Private columnAoiroShinkokuKbn As Global.System.Data.DataColumn
        
        Private columnKazeiKbn As Global.System.Data.DataColumn
        
        Private columnShohizeiShoriHoho As Global.System.Data.DataColumn
        
        Private columnShirekojoAnbunKbn As Global.System.Data.DataColumn
        
        Private columnShohizeigakuHasuShori As Global.System.Data.DataColumn
        
        Private columnJigyobunruiKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Each of JigyoKbn1 to JigyoKbn6 is Boolean and sits beside a String JigyoName with the
        ''' same suffix. The row class offers typed getters and IsNull helpers for the six Boolean
        ''' columns only.
        ''' </summary>
        Private columnJigyoKbn1 As Global.System.Data.DataColumn
        
        Private columnJigyoName1 As Global.System.Data.DataColumn
        
        Private columnJigyoKbn2 As Global.System.Data.DataColumn
        
        Private columnJigyoName2 As Global.System.Data.DataColumn
        
        Private columnJigyoKbn3 As Global.System.Data.DataColumn
        
        Private columnJigyoName3 As Global.System.Data.DataColumn
        
        Private columnJigyoKbn4 As Global.System.Data.DataColumn
        
        Private columnJigyoName4 As Global.System.Data.DataColumn
        
        Private columnJigyoKbn5 As Global.System.Data.DataColumn
        
        Private columnJigyoName5 As Global.System.Data.DataColumn
        
        Private columnJigyoKbn6 As Global.System.Data.DataColumn
        
        Private columnJigyoName6 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' ItemName1 to ItemName6 and ItemNaiyo1 to ItemNaiyo6 are six String pairs. They are added
        ''' in interleaved order, which fixes their ordinal positions in Columns.
        ''' </summary>
        Private columnItemName1 As Global.System.Data.DataColumn
        
        Private columnItemNaiyo1 As Global.System.Data.DataColumn
        
        Private columnItemName2 As Global.System.Data.DataColumn
        
        Private columnItemNaiyo2 As Global.System.Data.DataColumn
        
        Private columnItemName3 As Global.System.Data.DataColumn
        
        Private columnItemNaiyo3 As Global.System.Data.DataColumn
        
        Private columnItemName4 As Global.System.Data.DataColumn
        
        Private columnItemNaiyo4 As Global.System.Data.DataColumn
        
        Private columnItemName5 As Global.System.Data.DataColumn
        
        Private columnItemNaiyo5 As Global.System.Data.DataColumn
        
        Private columnItemName6 As Global.System.Data.DataColumn
        
        Private columnItemNaiyo6 As Global.System.Data.DataColumn
        
        Private columnNewYearsDayAddress1 As Global.System.Data.DataColumn
        
        Private columnNewYearsDayAddress2 As Global.System.Data.DataColumn
        
        Private columnShinkokushoShuruiKbn As Global.System.Data.DataColumn
        
        Private columnAoiroSpecialKojoKbn As Global.System.Data.DataColumn
        
        Private columnBirthday As Global.System.Data.DataColumn
        
        Private columnSeibetsu As Global.System.Data.DataColumn
        
        Private columnSetainushiName As Global.System.Data.DataColumn
        
        Private columnTsudukigara As Global.System.Data.DataColumn
        
        Private columnKanyuGroupName As Global.System.Data.DataColumn
        
        Private columnShinkokushoSofuKbn As Global.System.Data.DataColumn
        
        Private columnZeirishiho30Jo As Global.System.Data.DataColumn
        
        Private columnZeirishiho33Jo2 As Global.System.Data.DataColumn
        
        Private columnShikibetsuNumber As Global.System.Data.DataColumn
        
        Private columnRiyoshaID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' JunzuruWariai is the one Decimal column with a typed row property; that property reads
        ''' the cell through NullReplace.NDec.
        ''' </summary>
        Private columnJunzuruWariai As Global.System.Data.DataColumn
        
        Private columnHojinNumber As Global.System.Data.DataColumn
        
        Private columnNumberID As Global.System.Data.DataColumn
        
        Private columnShikuchosonName As Global.System.Data.DataColumn
        
        Private columnShikuchosonCode As Global.System.Data.DataColumn
        
        Private columnChushoKigyoKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' RowVersion is the only array-typed column (Byte()). It has no row property and is not
        ''' part of the key.
        ''' </summary>
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Public constructor used by the set's InitClass and by CreateInstance. The name is set
        ''' before InitClass, so the columns and the constraint are built on a table that already
        ''' carries the name ShzKomonsakiInfoData.InitVars looks up.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "M_CmmKomonsakiInfo"
            ' BeginInit/EndInit wrap InitClass so the key constraint added at its end is completed
            ' in one pass together with the columns.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copy-settings constructor. It takes the source table's name, and takes case sensitivity,
        ''' locale and namespace only where the source differs from its own set, so settings the
        ''' source merely inherits stay inherited here. It runs no InitClass, so Columns starts
        ''' empty and every column field stays Nothing until columns are added and InitVars runs.
        ''' The source must belong to a DataSet, because table.DataSet is read without a check.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Example: a source table with CaseSensitive False inside a set with True gets False
            ' copied here. If both are True, nothing is set and this table keeps its default.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names. "ja-JP" against "en-US" differ, so the
            ' table's locale is copied; equal names leave Locale untouched.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Only a namespace different from the set's is copied; an equal one is left to be
            ' taken from the set this table later joins.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without comparing them to the set.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Column accessors return the cached fields, not a fresh lookup. They are valid once
        ''' InitClass or InitVars has run, and they return Nothing for a column missing from
        ''' Columns. JimushoIDColumn is the first half of the primary key and rejects DBNull.
        ''' </summary>
        Public ReadOnly Property JimushoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoID
            End Get
        End Property
        
        ''' <summary>
        ''' NaibuIDColumn is the Integer second half of the key; Rows.Find takes its value second,
        ''' after JimushoID.
        ''' </summary>
        Public ReadOnly Property NaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaibuID
            End Get
        End Property
        
        Public ReadOnly Property KomonsakiIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKomonsakiID
            End Get
        End Property
        
        Public ReadOnly Property KomonsakiNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKomonsakiName
            End Get
        End Property
        
        ''' <summary>
        ''' HojinKojinKbnColumn is Boolean. IsHojinKojinKbnNull passes it to DataRow.IsNull, which
        ''' lets a caller tell a DBNull cell from a stored False.
        ''' </summary>
        Public ReadOnly Property HojinKojinKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinKojinKbn
            End Get
        End Property
        
        Public ReadOnly Property ParentKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParentKbn
            End Get
        End Property
        
        Public ReadOnly Property KomonsakiNameFuriganaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKomonsakiNameFurigana
            End Get
        End Property
        
        ''' <summary>
        ''' The Date column behind a row getter that throws on DBNull; check IsFromJigyoNendoNull
        ''' before reading the value.
        ''' </summary>
        Public ReadOnly Property FromJigyoNendoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromJigyoNendo
            End Get
        End Property
        
        Public ReadOnly Property ToJigyoNendoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToJigyoNendo
            End Get
        End Property
        
        Public ReadOnly Property YagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYago
            End Get
        End Property
        
        Public ReadOnly Property YagoFuriganaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYagoFurigana
            End Get
        End Property
        
        Public ReadOnly Property ZipCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZipCode
            End Get
        End Property
        
        Public ReadOnly Property Address1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress1
            End Get
        End Property
        
        Public ReadOnly Property Address2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress2
            End Get
        End Property
        
        Public ReadOnly Property AddressFurigana1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddressFurigana1
            End Get
        End Property
        
        Public ReadOnly Property AddressFurigana2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddressFurigana2
            End Get
        End Property
        
        Public ReadOnly Property Tel1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel1
            End Get
        End Property
        
        Public ReadOnly Property DaihyoshaNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaihyoshaName
            End Get
        End Property
        
        Public ReadOnly Property DaihyoshaNameFuriganaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaihyoshaNameFurigana
            End Get
        End Property
        
        Public ReadOnly Property DaihyoshaZipCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaihyoshaZipCode
            End Get
        End Property
        
        Public ReadOnly Property DaihyoshaAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaihyoshaAddress1
            End Get
        End Property
        
        Public ReadOnly Property DaihyoshaAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaihyoshaAddress2
            End Get
        End Property
        
        Public ReadOnly Property DaihyoshaAddressFurigana1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaihyoshaAddressFurigana1
            End Get
        End Property
        
        Public ReadOnly Property DaihyoshaAddressFurigana2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaihyoshaAddressFurigana2
            End Get
        End Property
        
        Public ReadOnly Property DaihyoshaTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaihyoshaTel
            End Get
        End Property
        
        Public ReadOnly Property KanyoZeirishiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanyoZeirishi
            End Get
        End Property
        
        Public ReadOnly Property KanyoZeirishiTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKanyoZeirishiTel
            End Get
        End Property
        
        ''' <summary>
        ''' KisuColumn is Integer-typed. The row property reads it through NullReplace.NInt, while
        ''' IsKisuNull tests the raw cell.
        ''' </summary>
        Public ReadOnly Property KisuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKisu
            End Get
        End Property
        
        Public ReadOnly Property TeishutsusakiZeimushoNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTeishutsusakiZeimushoName
            End Get
        End Property
        
        Public ReadOnly Property SeiriCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeiriCode
            End Get
        End Property
        
        Public ReadOnly Property AoiroShinkokuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAoiroShinkokuKbn
            End Get
        End Property
        
        ''' <summary>
        ''' KazeiKbnColumn is String-typed, unlike HojinKojinKbn and most other Kbn columns here,
        ''' which are Boolean.
        ''' </summary>
        Public ReadOnly Property KazeiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiKbn
            End Get
        End Property
        
        Public ReadOnly Property ShohizeiShoriHohoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizeiShoriHoho
            End Get
        End Property
        
        Public ReadOnly Property ShirekojoAnbunKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShirekojoAnbunKbn
            End Get
        End Property
        
        Public ReadOnly Property JigyobunruiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyobunruiKbn
            End Get
        End Property
        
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
        
        Public ReadOnly Property JigyoKbn6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKbn6
            End Get
        End Property
        
        Public ReadOnly Property ShinkokushoShuruiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShinkokushoShuruiKbn
            End Get
        End Property
        
        Public ReadOnly Property Zeirishiho30JoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeirishiho30Jo
            End Get
        End Property
        
        Public ReadOnly Property Zeirishiho33Jo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeirishiho33Jo2
            End Get
        End Property
        
        ''' <summary>
        ''' JunzuruWariaiColumn is Decimal. The row offers neither an N-property nor an IsNull
        ''' helper for it, so pass this column to the row's IsNull to detect DBNull.
        ''' </summary>
        Public ReadOnly Property JunzuruWariaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJunzuruWariai
            End Get
        End Property
        
        Public ReadOnly Property HojinNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHojinNumber
            End Get
        End Property
        
        ''' <summary>
        ''' Mirrors Rows.Count. It includes added rows and rows marked Deleted that are still held
        ''' until AcceptChanges. Rows taken out with RemoveM_CmmKomonsakiInfoRow are no longer
        ''' counted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default indexer. Valid indexes run from 0 to Count-1; with 3 rows, Item(2) is the last
        ''' row and Item(3) throws IndexOutOfRangeException from Rows. The CType always matches
        ''' because NewRowFromBuilder builds only M_CmmKomonsakiInfoRow.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As M_CmmKomonsakiInfoRow
            Get
                Return CType(Me.Rows(index),M_CmmKomonsakiInfoRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Adds a row built by NewM_CmmKomonsakiInfoRow. The add checks that JimushoID and NaibuID
        ''' are not DBNull and, with constraints enforced, that the key is unique. Example: adding
        ''' ("J1", 5) when ("J1", 5) is present throws ConstraintException, while ("j1", 5) is
        ''' accepted because the table is case sensitive. A row that already belongs to a table
        ''' cannot be added again.
        ''' </summary>
        Public Overloads Sub AddM_CmmKomonsakiInfoRow(ByVal row As M_CmmKomonsakiInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The base Clone copies structure, not rows, through CreateInstance. The column objects in
        ''' the copy need not be those that its own InitClass made, so InitVars re-reads every field
        ''' by name and points each one at the copy's own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M_CmmKomonsakiInfoDataTable = CType(MyBase.Clone,M_CmmKomonsakiInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Factory that the base DataTable uses when it needs a new instance of this type, as in
        ''' Clone; returning this class keeps those copies typed.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M_CmmKomonsakiInfoDataTable()
        End Function
        
        ''' <summary>
        ''' Re-reads every column field from Columns by name. It must list the same names that
        ''' InitClass creates. A column renamed in one place and not the other leaves its field
        ''' Nothing, and the matching Column property and row properties then fail with
        ''' NullReferenceException when used.
        ''' </summary>
        Friend Sub InitVars()
            ' Columns(name) returns Nothing for an unknown name instead of throwing, so a mismatch
            ' here shows up only later, at the first use of the field.
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnKomonsakiID = MyBase.Columns("KomonsakiID")
            Me.columnKomonsakiName = MyBase.Columns("KomonsakiName")
            Me.columnHojinKojinKbn = MyBase.Columns("HojinKojinKbn")
            Me.columnFukushaKbn = MyBase.Columns("FukushaKbn")
            Me.columnShuseishinkokuKbn = MyBase.Columns("ShuseishinkokuKbn")
            Me.columnFukusuJigyoKbn = MyBase.Columns("FukusuJigyoKbn")
            Me.columnParentKbn = MyBase.Columns("ParentKbn")
            Me.columnParentNaibuID = MyBase.Columns("ParentNaibuID")
            Me.columnZennenNaibuID = MyBase.Columns("ZennenNaibuID")
            Me.columnGroupID = MyBase.Columns("GroupID")
            Me.columnHyojiName = MyBase.Columns("HyojiName")
            Me.columnKomonsakiNameFurigana = MyBase.Columns("KomonsakiNameFurigana")
            Me.columnKensakukey = MyBase.Columns("Kensakukey")
            Me.columnFromJigyoNendo = MyBase.Columns("FromJigyoNendo")
            Me.columnToJigyoNendo = MyBase.Columns("ToJigyoNendo")
            Me.columnYago = MyBase.Columns("Yago")
            Me.columnYagoFurigana = MyBase.Columns("YagoFurigana")
            Me.columnZipCode = MyBase.Columns("ZipCode")
            Me.columnAddress1 = MyBase.Columns("Address1")
            Me.columnAddress2 = MyBase.Columns("Address2")
            Me.columnAddressFurigana1 = MyBase.Columns("AddressFurigana1")
            Me.columnAddressFurigana2 = MyBase.Columns("AddressFurigana2")
            Me.columnTel1 = MyBase.Columns("Tel1")
            Me.columnTel2 = MyBase.Columns("Tel2")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnDaihyoshaName = MyBase.Columns("DaihyoshaName")
            Me.columnDaihyoshaNameFurigana = MyBase.Columns("DaihyoshaNameFurigana")
            Me.columnDaihyoshaZipCode = MyBase.Columns("DaihyoshaZipCode")
            Me.columnDaihyoshaAddress1 = MyBase.Columns("DaihyoshaAddress1")
            Me.columnDaihyoshaAddress2 = MyBase.Columns("DaihyoshaAddress2")
            Me.columnDaihyoshaAddressFurigana1 = MyBase.Columns("DaihyoshaAddressFurigana1")
            Me.columnDaihyoshaAddressFurigana2 = MyBase.Columns("DaihyoshaAddressFurigana2")
            Me.columnDaihyoshaTel = MyBase.Columns("DaihyoshaTel")
            Me.columnDaihyoshaKeitaiTel = MyBase.Columns("DaihyoshaKeitaiTel")
            Me.columnJigyoShumoku = MyBase.Columns("JigyoShumoku")
            Me.columnHomePageAddress = MyBase.Columns("HomePageAddress")
            Me.columnMailAddress = MyBase.Columns("MailAddress")
            Me.columnKanyoZeirishi = MyBase.Columns("KanyoZeirishi")
            Me.columnKanyoZeirishiTel = MyBase.Columns("KanyoZeirishiTel")
            Me.columnTantoshaID1 = MyBase.Columns("TantoshaID1")
            Me.columnTantoshaName1 = MyBase.Columns("TantoshaName1")
            Me.columnTantoshaID2 = MyBase.Columns("TantoshaID2")
            Me.columnTantoshaName2 = MyBase.Columns("TantoshaName2")
            Me.columnTantoshaID3 = MyBase.Columns("TantoshaID3")
            Me.columnTantoshaName3 = MyBase.Columns("TantoshaName3")
            Me.columnKanyoStartDate = MyBase.Columns("KanyoStartDate")
            Me.columnKanyoEndDate = MyBase.Columns("KanyoEndDate")
            Me.columnSetsuritsuDate = MyBase.Columns("SetsuritsuDate")
            Me.columnKisu = MyBase.Columns("Kisu")
            Me.columnFromKazeiKikan = MyBase.Columns("FromKazeiKikan")
            Me.columnToKazeiKikan = MyBase.Columns("ToKazeiKikan")
            Me.columnShimebiMonth = MyBase.Columns("ShimebiMonth")
            Me.columnShimebiDay = MyBase.Columns("ShimebiDay")
            Me.columnJigyoTsukisu = MyBase.Columns("JigyoTsukisu")
            Me.columnShihonkin = MyBase.Columns("Shihonkin")
            Me.columnShihonTsumitatekin = MyBase.Columns("ShihonTsumitatekin")
            Me.columnHakkoKabusu = MyBase.Columns("HakkoKabusu")
            Me.columnHakkozumiKabusu = MyBase.Columns("HakkozumiKabusu")
            Me.columnTodofuken = MyBase.Columns("Todofuken")
            Me.columnTeishutsusakiZeimushoCode = MyBase.Columns("TeishutsusakiZeimushoCode")
            Me.columnTeishutsusakiZeimushoName = MyBase.Columns("TeishutsusakiZeimushoName")
            Me.columnSeiriCode = MyBase.Columns("SeiriCode")
            Me.columnTodofukenZeiJimushoCode = MyBase.Columns("TodofukenZeiJimushoCode")
            Me.columnTodofukenZeiJimushoName = MyBase.Columns("TodofukenZeiJimushoName")
            Me.columnShikuchosonYakubaCode = MyBase.Columns("ShikuchosonYakubaCode")
            Me.columnShikuchosonYakubaName = MyBase.Columns("ShikuchosonYakubaName")
            Me.columnAoiroShinkokuKbn = MyBase.Columns("AoiroShinkokuKbn")
            Me.columnKazeiKbn = MyBase.Columns("KazeiKbn")
            Me.columnShohizeiShoriHoho = MyBase.Columns("ShohizeiShoriHoho")
            Me.columnShirekojoAnbunKbn = MyBase.Columns("ShirekojoAnbunKbn")
            Me.columnShohizeigakuHasuShori = MyBase.Columns("ShohizeigakuHasuShori")
            Me.columnJigyobunruiKbn = MyBase.Columns("JigyobunruiKbn")
            Me.columnJigyoKbn1 = MyBase.Columns("JigyoKbn1")
            Me.columnJigyoName1 = MyBase.Columns("JigyoName1")
            Me.columnJigyoKbn2 = MyBase.Columns("JigyoKbn2")
            Me.columnJigyoName2 = MyBase.Columns("JigyoName2")
            Me.columnJigyoKbn3 = MyBase.Columns("JigyoKbn3")
            Me.columnJigyoName3 = MyBase.Columns("JigyoName3")
            Me.columnJigyoKbn4 = MyBase.Columns("JigyoKbn4")
            Me.columnJigyoName4 = MyBase.Columns("JigyoName4")
            Me.columnJigyoKbn5 = MyBase.Columns("JigyoKbn5")
            Me.columnJigyoName5 = MyBase.Columns("JigyoName5")
            Me.columnJigyoKbn6 = MyBase.Columns("JigyoKbn6")
            Me.columnJigyoName6 = MyBase.Columns("JigyoName6")
            Me.columnItemName1 = MyBase.Columns("ItemName1")
            Me.columnItemNaiyo1 = MyBase.Columns("ItemNaiyo1")
            Me.columnItemName2 = MyBase.Columns("ItemName2")
            Me.columnItemNaiyo2 = MyBase.Columns("ItemNaiyo2")
            Me.columnItemName3 = MyBase.Columns("ItemName3")
            Me.columnItemNaiyo3 = MyBase.Columns("ItemNaiyo3")
            Me.columnItemName4 = MyBase.Columns("ItemName4")
            Me.columnItemNaiyo4 = MyBase.Columns("ItemNaiyo4")
            Me.columnItemName5 = MyBase.Columns("ItemName5")
            Me.columnItemNaiyo5 = MyBase.Columns("ItemNaiyo5")
            Me.columnItemName6 = MyBase.Columns("ItemName6")
            Me.columnItemNaiyo6 = MyBase.Columns("ItemNaiyo6")
            Me.columnNewYearsDayAddress1 = MyBase.Columns("NewYearsDayAddress1")
            Me.columnNewYearsDayAddress2 = MyBase.Columns("NewYearsDayAddress2")
            Me.columnShinkokushoShuruiKbn = MyBase.Columns("ShinkokushoShuruiKbn")
            Me.columnAoiroSpecialKojoKbn = MyBase.Columns("AoiroSpecialKojoKbn")
            Me.columnBirthday = MyBase.Columns("Birthday")
            Me.columnSeibetsu = MyBase.Columns("Seibetsu")
            Me.columnSetainushiName = MyBase.Columns("SetainushiName")
            Me.columnTsudukigara = MyBase.Columns("Tsudukigara")
            Me.columnKanyuGroupName = MyBase.Columns("KanyuGroupName")
            Me.columnShinkokushoSofuKbn = MyBase.Columns("ShinkokushoSofuKbn")
            Me.columnZeirishiho30Jo = MyBase.Columns("Zeirishiho30Jo")
            Me.columnZeirishiho33Jo2 = MyBase.Columns("Zeirishiho33Jo2")
            Me.columnShikibetsuNumber = MyBase.Columns("ShikibetsuNumber")
            Me.columnRiyoshaID = MyBase.Columns("RiyoshaID")
            Me.columnJunzuruWariai = MyBase.Columns("JunzuruWariai")
            Me.columnHojinNumber = MyBase.Columns("HojinNumber")
            Me.columnNumberID = MyBase.Columns("NumberID")
            Me.columnShikuchosonName = MyBase.Columns("ShikuchosonName")
            Me.columnShikuchosonCode = MyBase.Columns("ShikuchosonCode")
            Me.columnChushoKigyoKbn = MyBase.Columns("ChushoKigyoKbn")
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
        ''' <summary>
        ''' Creates each column with its .NET type and MappingType.Element and adds it in a fixed
        ''' order; that order sets each column's ordinal. The key constraint is added only after
        ''' every column exists, because it refers to JimushoID and NaibuID, which must already be
        ''' in Columns.
        ''' </summary>
        Private Sub InitClass()
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnKomonsakiID = New Global.System.Data.DataColumn("KomonsakiID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKomonsakiID)
            Me.columnKomonsakiName = New Global.System.Data.DataColumn("KomonsakiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKomonsakiName)
            ' Boolean columns such as HojinKojinKbn hold True, False or DBNull. Their typed row
            ' getters go through NullReplace.NBool, so the IsNull helpers are the direct way to
            ' see the third state.
            Me.columnHojinKojinKbn = New Global.System.Data.DataColumn("HojinKojinKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojinKojinKbn)
            Me.columnFukushaKbn = New Global.System.Data.DataColumn("FukushaKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFukushaKbn)
            Me.columnShuseishinkokuKbn = New Global.System.Data.DataColumn("ShuseishinkokuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShuseishinkokuKbn)
            Me.columnFukusuJigyoKbn = New Global.System.Data.DataColumn("FukusuJigyoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFukusuJigyoKbn)
            Me.columnParentKbn = New Global.System.Data.DataColumn("ParentKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentKbn)
            Me.columnParentNaibuID = New Global.System.Data.DataColumn("ParentNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentNaibuID)
            Me.columnZennenNaibuID = New Global.System.Data.DataColumn("ZennenNaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZennenNaibuID)
            Me.columnGroupID = New Global.System.Data.DataColumn("GroupID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroupID)
            Me.columnHyojiName = New Global.System.Data.DataColumn("HyojiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHyojiName)
            Me.columnKomonsakiNameFurigana = New Global.System.Data.DataColumn("KomonsakiNameFurigana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKomonsakiNameFurigana)
            Me.columnKensakukey = New Global.System.Data.DataColumn("Kensakukey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKensakukey)
            ' FromJigyoNendo is created as a Date column here; any row value assigned to it must
            ' convert to Date, or the DataRow setter throws ArgumentException.
            Me.columnFromJigyoNendo = New Global.System.Data.DataColumn("FromJigyoNendo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromJigyoNendo)
            Me.columnToJigyoNendo = New Global.System.Data.DataColumn("ToJigyoNendo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToJigyoNendo)
            Me.columnYago = New Global.System.Data.DataColumn("Yago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYago)
            Me.columnYagoFurigana = New Global.System.Data.DataColumn("YagoFurigana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYagoFurigana)
            Me.columnZipCode = New Global.System.Data.DataColumn("ZipCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZipCode)
            Me.columnAddress1 = New Global.System.Data.DataColumn("Address1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress1)
            Me.columnAddress2 = New Global.System.Data.DataColumn("Address2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress2)
            Me.columnAddressFurigana1 = New Global.System.Data.DataColumn("AddressFurigana1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddressFurigana1)
            Me.columnAddressFurigana2 = New Global.System.Data.DataColumn("AddressFurigana2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddressFurigana2)
            Me.columnTel1 = New Global.System.Data.DataColumn("Tel1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel1)
            Me.columnTel2 = New Global.System.Data.DataColumn("Tel2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel2)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnDaihyoshaName = New Global.System.Data.DataColumn("DaihyoshaName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaihyoshaName)
            Me.columnDaihyoshaNameFurigana = New Global.System.Data.DataColumn("DaihyoshaNameFurigana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaihyoshaNameFurigana)
            Me.columnDaihyoshaZipCode = New Global.System.Data.DataColumn("DaihyoshaZipCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaihyoshaZipCode)
            Me.columnDaihyoshaAddress1 = New Global.System.Data.DataColumn("DaihyoshaAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaihyoshaAddress1)
            Me.columnDaihyoshaAddress2 = New Global.System.Data.DataColumn("DaihyoshaAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaihyoshaAddress2)
            Me.columnDaihyoshaAddressFurigana1 = New Global.System.Data.DataColumn("DaihyoshaAddressFurigana1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaihyoshaAddressFurigana1)
            Me.columnDaihyoshaAddressFurigana2 = New Global.System.Data.DataColumn("DaihyoshaAddressFurigana2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaihyoshaAddressFurigana2)
            Me.columnDaihyoshaTel = New Global.System.Data.DataColumn("DaihyoshaTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaihyoshaTel)
            Me.columnDaihyoshaKeitaiTel = New Global.System.Data.DataColumn("DaihyoshaKeitaiTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaihyoshaKeitaiTel)
            Me.columnJigyoShumoku = New Global.System.Data.DataColumn("JigyoShumoku", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoShumoku)
            Me.columnHomePageAddress = New Global.System.Data.DataColumn("HomePageAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHomePageAddress)
            Me.columnMailAddress = New Global.System.Data.DataColumn("MailAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMailAddress)
            Me.columnKanyoZeirishi = New Global.System.Data.DataColumn("KanyoZeirishi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKanyoZeirishi)
            Me.columnKanyoZeirishiTel = New Global.System.Data.DataColumn("KanyoZeirishiTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKanyoZeirishiTel)
            Me.columnTantoshaID1 = New Global.System.Data.DataColumn("TantoshaID1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTantoshaID1)
            Me.columnTantoshaName1 = New Global.System.Data.DataColumn("TantoshaName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTantoshaName1)
            Me.columnTantoshaID2 = New Global.System.Data.DataColumn("TantoshaID2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTantoshaID2)
            Me.columnTantoshaName2 = New Global.System.Data.DataColumn("TantoshaName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTantoshaName2)
            Me.columnTantoshaID3 = New Global.System.Data.DataColumn("TantoshaID3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTantoshaID3)
            Me.columnTantoshaName3 = New Global.System.Data.DataColumn("TantoshaName3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTantoshaName3)
            Me.columnKanyoStartDate = New Global.System.Data.DataColumn("KanyoStartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKanyoStartDate)
            Me.columnKanyoEndDate = New Global.System.Data.DataColumn("KanyoEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKanyoEndDate)
            Me.columnSetsuritsuDate = New Global.System.Data.DataColumn("SetsuritsuDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSetsuritsuDate)
            Me.columnKisu = New Global.System.Data.DataColumn("Kisu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKisu)
            Me.columnFromKazeiKikan = New Global.System.Data.DataColumn("FromKazeiKikan", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromKazeiKikan)
            Me.columnToKazeiKikan = New Global.System.Data.DataColumn("ToKazeiKikan", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToKazeiKikan)
            Me.columnShimebiMonth = New Global.System.Data.DataColumn("ShimebiMonth", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShimebiMonth)
            Me.columnShimebiDay = New Global.System.Data.DataColumn("ShimebiDay", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShimebiDay)
            Me.columnJigyoTsukisu = New Global.System.Data.DataColumn("JigyoTsukisu", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoTsukisu)
            Me.columnShihonkin = New Global.System.Data.DataColumn("Shihonkin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonkin)
            Me.columnShihonTsumitatekin = New Global.System.Data.DataColumn("ShihonTsumitatekin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShihonTsumitatekin)
            Me.columnHakkoKabusu = New Global.System.Data.DataColumn("HakkoKabusu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHakkoKabusu)
            Me.columnHakkozumiKabusu = New Global.System.Data.DataColumn("HakkozumiKabusu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHakkozumiKabusu)
            Me.columnTodofuken = New Global.System.Data.DataColumn("Todofuken", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTodofuken)
            Me.columnTeishutsusakiZeimushoCode = New Global.System.Data.DataColumn("TeishutsusakiZeimushoCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeishutsusakiZeimushoCode)
            Me.columnTeishutsusakiZeimushoName = New Global.System.Data.DataColumn("TeishutsusakiZeimushoName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTeishutsusakiZeimushoName)
            Me.columnSeiriCode = New Global.System.Data.DataColumn("SeiriCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeiriCode)
            Me.columnTodofukenZeiJimushoCode = New Global.System.Data.DataColumn("TodofukenZeiJimushoCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTodofukenZeiJimushoCode)
            Me.columnTodofukenZeiJimushoName = New Global.System.Data.DataColumn("TodofukenZeiJimushoName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTodofukenZeiJimushoName)
            Me.columnShikuchosonYakubaCode = New Global.System.Data.DataColumn("ShikuchosonYakubaCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikuchosonYakubaCode)
            Me.columnShikuchosonYakubaName = New Global.System.Data.DataColumn("ShikuchosonYakubaName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikuchosonYakubaName)
            Me.columnAoiroShinkokuKbn = New Global.System.Data.DataColumn("AoiroShinkokuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAoiroShinkokuKbn)
            Me.columnKazeiKbn = New Global.System.Data.DataColumn("KazeiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiKbn)
            Me.columnShohizeiShoriHoho = New Global.System.Data.DataColumn("ShohizeiShoriHoho", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizeiShoriHoho)
            Me.columnShirekojoAnbunKbn = New Global.System.Data.DataColumn("ShirekojoAnbunKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShirekojoAnbunKbn)
            Me.columnShohizeigakuHasuShori = New Global.System.Data.DataColumn("ShohizeigakuHasuShori", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizeigakuHasuShori)
            Me.columnJigyobunruiKbn = New Global.System.Data.DataColumn("JigyobunruiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyobunruiKbn)
            Me.columnJigyoKbn1 = New Global.System.Data.DataColumn("JigyoKbn1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKbn1)
            Me.columnJigyoName1 = New Global.System.Data.DataColumn("JigyoName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoName1)
            Me.columnJigyoKbn2 = New Global.System.Data.DataColumn("JigyoKbn2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKbn2)
            Me.columnJigyoName2 = New Global.System.Data.DataColumn("JigyoName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoName2)
            Me.columnJigyoKbn3 = New Global.System.Data.DataColumn("JigyoKbn3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKbn3)
            Me.columnJigyoName3 = New Global.System.Data.DataColumn("JigyoName3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoName3)
            Me.columnJigyoKbn4 = New Global.System.Data.DataColumn("JigyoKbn4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKbn4)
            Me.columnJigyoName4 = New Global.System.Data.DataColumn("JigyoName4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoName4)
            Me.columnJigyoKbn5 = New Global.System.Data.DataColumn("JigyoKbn5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKbn5)
            Me.columnJigyoName5 = New Global.System.Data.DataColumn("JigyoName5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoName5)
            Me.columnJigyoKbn6 = New Global.System.Data.DataColumn("JigyoKbn6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoKbn6)
            Me.columnJigyoName6 = New Global.System.Data.DataColumn("JigyoName6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJigyoName6)
            Me.columnItemName1 = New Global.System.Data.DataColumn("ItemName1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemName1)
            Me.columnItemNaiyo1 = New Global.System.Data.DataColumn("ItemNaiyo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNaiyo1)
            Me.columnItemName2 = New Global.System.Data.DataColumn("ItemName2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemName2)
            Me.columnItemNaiyo2 = New Global.System.Data.DataColumn("ItemNaiyo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNaiyo2)
            Me.columnItemName3 = New Global.System.Data.DataColumn("ItemName3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemName3)
            Me.columnItemNaiyo3 = New Global.System.Data.DataColumn("ItemNaiyo3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNaiyo3)
            Me.columnItemName4 = New Global.System.Data.DataColumn("ItemName4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemName4)
            Me.columnItemNaiyo4 = New Global.System.Data.DataColumn("ItemNaiyo4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNaiyo4)
            Me.columnItemName5 = New Global.System.Data.DataColumn("ItemName5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemName5)
            Me.columnItemNaiyo5 = New Global.System.Data.DataColumn("ItemNaiyo5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNaiyo5)
            Me.columnItemName6 = New Global.System.Data.DataColumn("ItemName6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemName6)
            Me.columnItemNaiyo6 = New Global.System.Data.DataColumn("ItemNaiyo6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemNaiyo6)
            Me.columnNewYearsDayAddress1 = New Global.System.Data.DataColumn("NewYearsDayAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNewYearsDayAddress1)
            Me.columnNewYearsDayAddress2 = New Global.System.Data.DataColumn("NewYearsDayAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNewYearsDayAddress2)
            Me.columnShinkokushoShuruiKbn = New Global.System.Data.DataColumn("ShinkokushoShuruiKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShinkokushoShuruiKbn)
            Me.columnAoiroSpecialKojoKbn = New Global.System.Data.DataColumn("AoiroSpecialKojoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAoiroSpecialKojoKbn)
            Me.columnBirthday = New Global.System.Data.DataColumn("Birthday", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthday)
            Me.columnSeibetsu = New Global.System.Data.DataColumn("Seibetsu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeibetsu)
            Me.columnSetainushiName = New Global.System.Data.DataColumn("SetainushiName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSetainushiName)
            Me.columnTsudukigara = New Global.System.Data.DataColumn("Tsudukigara", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsudukigara)
            Me.columnKanyuGroupName = New Global.System.Data.DataColumn("KanyuGroupName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKanyuGroupName)
            Me.columnShinkokushoSofuKbn = New Global.System.Data.DataColumn("ShinkokushoSofuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShinkokushoSofuKbn)
            Me.columnZeirishiho30Jo = New Global.System.Data.DataColumn("Zeirishiho30Jo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeirishiho30Jo)
            Me.columnZeirishiho33Jo2 = New Global.System.Data.DataColumn("Zeirishiho33Jo2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeirishiho33Jo2)
            Me.columnShikibetsuNumber = New Global.System.Data.DataColumn("ShikibetsuNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikibetsuNumber)
            Me.columnRiyoshaID = New Global.System.Data.DataColumn("RiyoshaID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiyoshaID)
            Me.columnJunzuruWariai = New Global.System.Data.DataColumn("JunzuruWariai", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJunzuruWariai)
            Me.columnHojinNumber = New Global.System.Data.DataColumn("HojinNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojinNumber)
            Me.columnNumberID = New Global.System.Data.DataColumn("NumberID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumberID)
            Me.columnShikuchosonName = New Global.System.Data.DataColumn("ShikuchosonName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikuchosonName)
            Me.columnShikuchosonCode = New Global.System.Data.DataColumn("ShikuchosonCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShikuchosonCode)
            Me.columnChushoKigyoKbn = New Global.System.Data.DataColumn("ChushoKigyoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChushoKigyoKbn)
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            ' The third argument True makes this constraint the table's PrimaryKey, so Rows.Find
            ' accepts a key pair, for example New Object() {"J1", 5}, and duplicates of that pair
            ' are rejected while constraints are enforced. "Constraint1" is the name reported in
            ' violation messages.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, true))
            ' Both key columns reject DBNull, so a new row needs both values set before it is
            ' added; otherwise the add throws NoNullAllowedException.
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            ' Set on the table itself, so comparisons for the key and other strings stay case
            ' sensitive even if the table is used outside ShzKomonsakiInfoData.
            Me.CaseSensitive = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row that has the table's columns and no default values, so
        ''' every cell starts as DBNull. It is not yet in Rows, and Count does not change until
        ''' AddM_CmmKomonsakiInfoRow is called; set JimushoID and NaibuID before that call.
        ''' </summary>
        Public Function NewM_CmmKomonsakiInfoRow() As M_CmmKomonsakiInfoRow
            Return CType(Me.NewRow,M_CmmKomonsakiInfoRow)
        End Function
        
        ''' <summary>
        ''' Called by the base NewRow and when rows are loaded. Returning the typed row here is what
        ''' makes the CType casts in Item and NewM_CmmKomonsakiInfoRow valid.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M_CmmKomonsakiInfoRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base DataTable which row class this table uses; it must agree with the class
        ''' built in NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M_CmmKomonsakiInfoRow)
        End Function
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table entirely rather than marking it Deleted, so
        ''' it does not appear as a pending delete in GetChanges. Call Delete on the row when the
        ''' removal should be kept as a change.
        ''' </summary>
        Public Sub RemoveM_CmmKomonsakiInfoRow(ByVal row As M_CmmKomonsakiInfoRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    Partial Public Class M_CmmKomonsakiInfoRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed table cached once in the constructor from Me.Table. Every property accessor goes
        ''' through it to find the column name it reads or writes.
        ''' </summary>
        Private tableM_CmmKomonsakiInfo As M_CmmKomonsakiInfoDataTable
        
        ''' <summary>
        ''' The constructor is Friend and needs a DataRowBuilder, which the base DataTable supplies
        ''' when it calls NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM_CmmKomonsakiInfo = CType(Me.Table,M_CmmKomonsakiInfoDataTable)
        End Sub
        
        ''' <summary>
        ''' N-prefixed properties are raw Object views of a cell. The getter returns the stored
        ''' value as it is, DBNull included, and the setter hands the value to DataRow, which
        ''' converts it to the column's type.
        ''' </summary>
        Public Property NJimushoID() As Object
            Get
                ' The lookup goes by ColumnName through the row's string indexer on each access. A
                ' column field that is Nothing makes this throw before the cell is read, and
                ' reading a row marked Deleted throws DeletedRowInaccessibleException.
                Return Me(Me.tableM_CmmKomonsakiInfo.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed String view of the first key column. Reads go through NullReplace.NStr instead of
        ''' a direct cast, so the value returned for DBNull is whatever that helper gives; use
        ''' NJimushoID to see DBNull itself.
        ''' </summary>
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmKomonsakiInfo.JimushoIDColumn.ColumnName))
            End Get
            Set
                ' Changing a key value on a row already in the table re-checks the primary key. If
                ' the new JimushoID makes the pair equal to another row's pair,
                ' ConstraintException is thrown while constraints are enforced.
                Me(Me.tableM_CmmKomonsakiInfo.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Example of the conversion on write: NNaibuID = "12" stores the Integer 12, while
        ''' NNaibuID = "abc" throws ArgumentException because the text cannot become an Integer.
        ''' </summary>
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiInfo.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Integer view through NullReplace.NInt. Once the row is in the table, a key column
        ''' never holds DBNull, but a detached new row still can.
        ''' </summary>
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_CmmKomonsakiInfo.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KomonsakiID has only this typed String view and no N-property, so DBNull in it is
        ''' detected by passing KomonsakiIDColumn to the row's IsNull.
        ''' </summary>
        Public Property KomonsakiID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmKomonsakiInfo.KomonsakiIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.KomonsakiIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKomonsakiName() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiInfo.KomonsakiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.KomonsakiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KomonsakiName() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmKomonsakiInfo.KomonsakiNameColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.KomonsakiNameColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Boolean view through NullReplace.NBool; how DBNull maps to a Boolean is decided by
        ''' that helper, and IsHojinKojinKbnNull checks the cell directly.
        ''' </summary>
        Public Property HojinKojinKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_CmmKomonsakiInfo.HojinKojinKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.HojinKojinKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ParentKbn has no IsNull helper; passing ParentKbnColumn to the row's IsNull gives the
        ''' same check.
        ''' </summary>
        Public Property ParentKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_CmmKomonsakiInfo.ParentKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.ParentKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKomonsakiNameFurigana() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiInfo.KomonsakiNameFuriganaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.KomonsakiNameFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KomonsakiNameFurigana() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmKomonsakiInfo.KomonsakiNameFuriganaColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.KomonsakiNameFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Date getters follow a different rule from the others: they cast the cell directly,
        ''' so a DBNull cell makes CType throw InvalidCastException, which is rethrown as
        ''' StrongTypingException with the original as its InnerException. Call IsFromJigyoNendoNull
        ''' first.
        ''' </summary>
        Public Property FromJigyoNendo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_CmmKomonsakiInfo.FromJigyoNendoColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is wrapped; other failures, such as reading a
                    ' deleted row, pass through unchanged.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmKomonsakiInfo' にある列 'FromJigyoNendo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The setter takes a Date, so it can store a value but never clear one; to clear
                ' the cell, write DBNull.Value through the row indexer using the column name.
                Me(Me.tableM_CmmKomonsakiInfo.FromJigyoNendoColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule as FromJigyoNendo: check IsToJigyoNendoNull first, or a DBNull cell throws
        ''' StrongTypingException.
        ''' </summary>
        Public Property ToJigyoNendo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM_CmmKomonsakiInfo.ToJigyoNendoColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_CmmKomonsakiInfo' にある列 'ToJigyoNendo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.ToJigyoNendoColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw view for cases where DBNull must be told apart from whatever the Yago property
        ''' returns after its NStr conversion.
        ''' </summary>
        Public Property NYago() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiInfo.YagoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.YagoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Yago() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmKomonsakiInfo.YagoColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.YagoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NYagoFurigana() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiInfo.YagoFuriganaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.YagoFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YagoFurigana() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmKomonsakiInfo.YagoFuriganaColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.YagoFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NZipCode() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiInfo.ZipCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.ZipCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZipCode() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmKomonsakiInfo.ZipCodeColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.ZipCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Address1, Address2 and their Furigana columns each have a raw N-property and a typed
        ''' String property. Both write the same cell, so a value set through one is seen through
        ''' the other at once.
        ''' </summary>
        Public Property NAddress1() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiInfo.Address1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.Address1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Address1() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmKomonsakiInfo.Address1Column.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.Address1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NAddress2() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiInfo.Address2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.Address2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Address2() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmKomonsakiInfo.Address2Column.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.Address2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NAddressFurigana1() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiInfo.AddressFurigana1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.AddressFurigana1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property AddressFurigana1() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmKomonsakiInfo.AddressFurigana1Column.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.AddressFurigana1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NAddressFurigana2() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiInfo.AddressFurigana2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.AddressFurigana2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property AddressFurigana2() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmKomonsakiInfo.AddressFurigana2Column.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.AddressFurigana2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tel1 has a pair of properties, while the Tel2 and Fax columns have no row properties and
        ''' are read by column name.
        ''' </summary>
        Public Property NTel1() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiInfo.Tel1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.Tel1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tel1() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmKomonsakiInfo.Tel1Column.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.Tel1Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Daihyosha properties follow the same pair pattern: an Object view that exposes
        ''' DBNull, and a String view converted through NStr.
        ''' </summary>
        Public Property NDaihyoshaName() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiInfo.DaihyoshaNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.DaihyoshaNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DaihyoshaName() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmKomonsakiInfo.DaihyoshaNameColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.DaihyoshaNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NDaihyoshaNameFurigana() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiInfo.DaihyoshaNameFuriganaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.DaihyoshaNameFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DaihyoshaNameFurigana() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmKomonsakiInfo.DaihyoshaNameFuriganaColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.DaihyoshaNameFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NDaihyoshaZipCode() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiInfo.DaihyoshaZipCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.DaihyoshaZipCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DaihyoshaZipCode() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmKomonsakiInfo.DaihyoshaZipCodeColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.DaihyoshaZipCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NDaihyoshaAddress1() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiInfo.DaihyoshaAddress1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.DaihyoshaAddress1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property DaihyoshaAddress1() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmKomonsakiInfo.DaihyoshaAddress1Column.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.DaihyoshaAddress1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NDaihyoshaAddress2() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiInfo.DaihyoshaAddress2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.DaihyoshaAddress2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property DaihyoshaAddress2() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmKomonsakiInfo.DaihyoshaAddress2Column.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.DaihyoshaAddress2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NDaihyoshaAddressFurigana1() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiInfo.DaihyoshaAddressFurigana1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.DaihyoshaAddressFurigana1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property DaihyoshaAddressFurigana1() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmKomonsakiInfo.DaihyoshaAddressFurigana1Column.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.DaihyoshaAddressFurigana1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NDaihyoshaAddressFurigana2() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiInfo.DaihyoshaAddressFurigana2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.DaihyoshaAddressFurigana2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property DaihyoshaAddressFurigana2() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmKomonsakiInfo.DaihyoshaAddressFurigana2Column.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.DaihyoshaAddressFurigana2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NDaihyoshaTel() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiInfo.DaihyoshaTelColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.DaihyoshaTelColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DaihyoshaTel() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmKomonsakiInfo.DaihyoshaTelColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.DaihyoshaTelColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KanyoZeirishi has only the typed String view, while KanyoZeirishiTel below has both
        ''' views.
        ''' </summary>
        Public Property KanyoZeirishi() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmKomonsakiInfo.KanyoZeirishiColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.KanyoZeirishiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKanyoZeirishiTel() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiInfo.KanyoZeirishiTelColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.KanyoZeirishiTelColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KanyoZeirishiTel() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmKomonsakiInfo.KanyoZeirishiTelColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.KanyoZeirishiTelColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer view through NullReplace.NInt; IsKisuNull tells a DBNull cell apart from
        ''' whatever NInt returns for it.
        ''' </summary>
        Public Property Kisu() As Integer
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_CmmKomonsakiInfo.KisuColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.KisuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NTeishutsusakiZeimushoName() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiInfo.TeishutsusakiZeimushoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.TeishutsusakiZeimushoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TeishutsusakiZeimushoName() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmKomonsakiInfo.TeishutsusakiZeimushoNameColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.TeishutsusakiZeimushoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NSeiriCode() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiInfo.SeiriCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.SeiriCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SeiriCode() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmKomonsakiInfo.SeiriCodeColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.SeiriCodeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AoiroShinkokuKbn is Boolean with no IsNull helper; pass AoiroShinkokuKbnColumn to the
        ''' row's IsNull when DBNull matters.
        ''' </summary>
        Public Property AoiroShinkokuKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_CmmKomonsakiInfo.AoiroShinkokuKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.AoiroShinkokuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike most Kbn properties here, this one is String-typed and reads through NStr;
        ''' IsKazeiKbnNull checks the raw cell.
        ''' </summary>
        Public Property KazeiKbn() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmKomonsakiInfo.KazeiKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.KazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeiShoriHoho() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmKomonsakiInfo.ShohizeiShoriHohoColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.ShohizeiShoriHohoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShirekojoAnbunKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_CmmKomonsakiInfo.ShirekojoAnbunKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.ShirekojoAnbunKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyobunruiKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_CmmKomonsakiInfo.JigyobunruiKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.JigyobunruiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' JigyoKbn1 to JigyoKbn6 share one pattern: a typed Boolean view through NBool plus an
        ''' IsJigyoKbnNNull helper for each. The JigyoName columns beside them have no row
        ''' properties.
        ''' </summary>
        Public Property JigyoKbn1() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_CmmKomonsakiInfo.JigyoKbn1Column.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.JigyoKbn1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKbn2() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_CmmKomonsakiInfo.JigyoKbn2Column.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.JigyoKbn2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKbn3() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_CmmKomonsakiInfo.JigyoKbn3Column.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.JigyoKbn3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKbn4() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_CmmKomonsakiInfo.JigyoKbn4Column.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.JigyoKbn4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKbn5() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_CmmKomonsakiInfo.JigyoKbn5Column.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.JigyoKbn5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JigyoKbn6() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_CmmKomonsakiInfo.JigyoKbn6Column.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.JigyoKbn6Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ShinkokushoShuruiKbn is String-typed, read through NStr, and has neither an N-property
        ''' nor an IsNull helper.
        ''' </summary>
        Public Property ShinkokushoShuruiKbn() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmKomonsakiInfo.ShinkokushoShuruiKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.ShinkokushoShuruiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Zeirishiho30Jo and Zeirishiho33Jo2 are the Boolean columns offered both raw and typed,
        ''' and each also has an IsNull helper.
        ''' </summary>
        Public Property NZeirishiho30Jo() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiInfo.Zeirishiho30JoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.Zeirishiho30JoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Zeirishiho30Jo() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_CmmKomonsakiInfo.Zeirishiho30JoColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.Zeirishiho30JoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NZeirishiho33Jo2() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiInfo.Zeirishiho33Jo2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.Zeirishiho33Jo2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Zeirishiho33Jo2() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_CmmKomonsakiInfo.Zeirishiho33Jo2Column.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.Zeirishiho33Jo2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view through NullReplace.NDec. No raw view or IsNull helper exists, so check
        ''' JunzuruWariaiColumn with the row's IsNull.
        ''' </summary>
        Public Property JunzuruWariai() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableM_CmmKomonsakiInfo.JunzuruWariaiColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.JunzuruWariaiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHojinNumber() As Object
            Get
                Return Me(Me.tableM_CmmKomonsakiInfo.HojinNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.HojinNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojinNumber() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_CmmKomonsakiInfo.HojinNumberColumn.ColumnName))
            End Get
            Set
                Me(Me.tableM_CmmKomonsakiInfo.HojinNumberColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The IsNull helpers pass the column object to DataRow.IsNull instead of going through
        ''' NullReplace, so they return True exactly when the stored value is DBNull. Use them
        ''' before the Date getters, which throw, and before the Boolean, Integer or String getters
        ''' when DBNull must be told apart from a converted value.
        ''' </summary>
        Public Function IsHojinKojinKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiInfo.HojinKojinKbnColumn)
        End Function
        
        ''' <summary>
        ''' If this returns True, reading FromJigyoNendo throws StrongTypingException.
        ''' </summary>
        Public Function IsFromJigyoNendoNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiInfo.FromJigyoNendoColumn)
        End Function
        
        ''' <summary>
        ''' If this returns True, reading ToJigyoNendo throws StrongTypingException.
        ''' </summary>
        Public Function IsToJigyoNendoNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiInfo.ToJigyoNendoColumn)
        End Function
        
        ''' <summary>
        ''' Distinguishes a DBNull Kisu from the Integer that NInt returns for it.
        ''' </summary>
        Public Function IsKisuNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiInfo.KisuColumn)
        End Function
        
        ''' <summary>
        ''' Lets a caller tell a DBNull KazeiKbn apart from the String that NStr returns for it.
        ''' </summary>
        Public Function IsKazeiKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiInfo.KazeiKbnColumn)
        End Function
        
        ''' <summary>
        ''' One helper exists for each of JigyoKbn1 to JigyoKbn6, and each tests only its own
        ''' column.
        ''' </summary>
        Public Function IsJigyoKbn1Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiInfo.JigyoKbn1Column)
        End Function
        
        Public Function IsJigyoKbn2Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiInfo.JigyoKbn2Column)
        End Function
        
        Public Function IsJigyoKbn3Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiInfo.JigyoKbn3Column)
        End Function
        
        Public Function IsJigyoKbn4Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiInfo.JigyoKbn4Column)
        End Function
        
        Public Function IsJigyoKbn5Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiInfo.JigyoKbn5Column)
        End Function
        
        Public Function IsJigyoKbn6Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiInfo.JigyoKbn6Column)
        End Function
        
        ''' <summary>
        ''' Tests the Zeirishiho30Jo cell directly, giving the same answer as checking
        ''' NZeirishiho30Jo for DBNull.
        ''' </summary>
        Public Function IsZeirishiho30JoNull() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiInfo.Zeirishiho30JoColumn)
        End Function
        
        ''' <summary>
        ''' Tests the Zeirishiho33Jo2 cell directly, giving the same answer as checking
        ''' NZeirishiho33Jo2 for DBNull.
        ''' </summary>
        Public Function IsZeirishiho33Jo2Null() As Boolean
            Return Me.IsNull(Me.tableM_CmmKomonsakiInfo.Zeirishiho33Jo2Column)
        End Function
    End Class
End Class
