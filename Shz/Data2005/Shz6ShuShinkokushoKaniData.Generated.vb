Option Strict Off
Option Explicit On

'''<summary>
'''Shz6ShuShinkokushoKaniData の型付きデータセットのうち、他の部分にないメンバー（型付きデータセット生成の形）。
'''</summary>
Partial Public Class Shz6ShuShinkokushoKaniData
    ''' <summary>
    ''' Defines an in-memory DataSet that holds one table, T_Shz6ShuShinkokushoKani. Its rows are
    ''' keyed by the pair JimushoID and NaibuID, and the other columns carry strings, dates,
    ''' decimals, Boolean flags, a byte-array RowVersion and update stamps. The DataSet constructor
    ''' builds the table through InitClass and caches it in a field. InitVars re-reads that field
    ''' from Tables after any table or relation is removed and after a Clone. The nested table class
    ''' creates and caches its columns and turns base row events into typed ones, while the nested
    ''' row class reads and writes cells by column name in a raw Object form and a typed form.
    ''' </summary>
    Public Const TypeDataSetId As String = "Shz6ShuShinkokushoKaniData"
    
    ''' <summary>
    ''' Cached reference to the only table. InitClass sets it and InitVars refreshes it. Once the
    ''' table is removed from Tables, the field becomes Nothing and the T_Shz6ShuShinkokushoKani
    ''' property returns Nothing, so callers that keep using the property after a schema change
    ''' should expect that case.
    ''' </summary>
    Private tableT_Shz6ShuShinkokushoKani As T_Shz6ShuShinkokushoKaniDataTable
    
    ''' <summary>
    ''' Builds the schema inside BeginInit/EndInit and only then attaches SchemaChanged to the
    ''' Tables and Relations collections. Because the handlers are attached after InitClass, the Add
    ''' of the table during construction never reaches SchemaChanged. From then on, any later
    ''' removal of a table or relation makes the cached field follow whatever the Tables collection
    ''' holds at that moment.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' A single delegate instance is shared by both collections, so removing a relation
        ' triggers the same re-sync as removing a table, even though only the table field is
        ' refreshed.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns the cached field instead of looking up Tables on each call. The value stays current
    ''' only because SchemaChanged, Clone and InitializeDerivedDataSet rebuild or re-read the field
    ''' whenever the collection may have changed underneath it.
    ''' </summary>
    Public ReadOnly Property T_Shz6ShuShinkokushoKani() As T_Shz6ShuShinkokushoKaniDataTable
        Get
            Return Me.tableT_Shz6ShuShinkokushoKani
        End Get
    End Property
    
    ''' <summary>
    ''' Rebuilds the table and its columns through the same InitClass used by the constructor when
    ''' the base DataSet invokes this override. Unlike New, this method attaches no SchemaChanged
    ''' handler to the Tables or Relations collections, so it only sets up the schema.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Lets the base DataSet copy the schema into a new object of this class, then calls InitVars
    ''' on the copy. That call re-reads the copy's cached table field from the copy's own Tables
    ''' collection, so the typed property on the clone serves the clone's table and not this
    ''' instance's.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As Shz6ShuShinkokushoKaniData = CType(MyBase.Clone,Shz6ShuShinkokushoKaniData)
        cln.InitVars
        ' The serialization mode is carried over explicitly so the copy writes its schema the same
        ' way this instance does when serialized.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Shortcut used by Clone and SchemaChanged. It re-reads the table field and also asks the
    ''' table to refresh itself, which is the initTable True path below.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks the table up by its fixed name. Tables(name) yields Nothing when no table of that name
    ''' exists, so after the table is removed or renamed the field becomes Nothing. With initTable
    ''' False, only the DataSet-level field is refreshed and the table's own InitVars is not called.
    ''' The CType needs the found table to be of the typed class, so a plain DataTable added under
    ''' this name would make the cast fail.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableT_Shz6ShuShinkokushoKani = CType(MyBase.Tables("T_Shz6ShuShinkokushoKani"),T_Shz6ShuShinkokushoKaniDataTable)
        If (initTable = true) Then
            ' The Nothing check lets the re-sync finish quietly when the table itself was just
            ' removed, instead of calling InitVars on a missing table.
            If (Not (Me.tableT_Shz6ShuShinkokushoKani) Is Nothing) Then
                Me.tableT_Shz6ShuShinkokushoKani.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the DataSet-wide options and then creates the only table. EnforceConstraints True means
    ''' the table's unique key and non-null key columns are checked as each row is added or edited,
    ''' rather than deferred until constraints are switched back on. Prefix is set to the empty
    ''' string, so no namespace prefix is applied to the DataSet element in XML.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "Shz6ShuShinkokushoKaniData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        ' With IncludeSchema, the serialized form of this DataSet carries the full table and
        ' column schema along with the data, so a reader does not depend on the class to rebuild
        ' it.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The table is created and cached before it is added to Tables. The field is therefore
        ' already set, even though the SchemaChanged handler, not yet attached when this runs from
        ' New, never sees this Add.
        Me.tableT_Shz6ShuShinkokushoKani = New T_Shz6ShuShinkokushoKaniDataTable()
        MyBase.Tables.Add(Me.tableT_Shz6ShuShinkokushoKani)
        ' String comparisons in this DataSet are case-sensitive. In the unique key, the JimushoID
        ' values "A01" and "a01" count as different, so the rows ("A01", 5) and ("a01", 5) can
        ' both be added without a ConstraintException.
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Reacts only to Remove actions; Add and Refresh change nothing here. After a table or any
    ''' relation is removed, the cached table field is re-read, and it becomes Nothing when the
    ''' removed item was the table itself.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Signature shared by the four typed row events of the table. The sender is the table, and the
    ''' argument wraps the affected row, already cast to the typed row class, together with the
    ''' DataRowAction that caused the event.
    ''' </summary>
    Public Delegate Sub T_Shz6ShuShinkokushoKaniRowChangeEventHandler(ByVal sender As Object, ByVal e As T_Shz6ShuShinkokushoKaniRowChangeEvent)
    
    Partial Public Class T_Shz6ShuShinkokushoKaniDataTable
        ''' <summary>
        ''' Gives the table its final name before InitClass, so the columns and the primary key are
        ''' created on a table that is already correctly named. BeginInit and EndInit bracket that
        ''' setup, so the schema is only validated once it is complete.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "T_Shz6ShuShinkokushoKani"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Builds a table that takes its settings from an existing one. CaseSensitive, Locale and
        ''' Namespace are copied only when the source table differs from its DataSet; otherwise the
        ''' new table keeps inheriting them. Prefix and MinimumCapacity are copied unconditionally.
        ''' The source must belong to a DataSet, since table.DataSet is read without a check. This
        ''' constructor does not call InitClass, so it adds no columns itself.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through ToString, which yields the culture name. For example, a
            ' source table on ja-JP inside a DataSet on en-US has its ja-JP locale copied, while a
            ' table on the same culture as its DataSet leaves Locale untouched.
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
        ''' Each column property returns the DataColumn that InitClass cached in its field, so the
        ''' property is Nothing on an instance whose InitClass has not run. JimushoID and NaibuID,
        ''' the first two columns, together form the table's primary key.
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
        ''' ShinkokushoSofuKbn is a Boolean column. Like every other non-key column of this table,
        ''' it accepts DBNull, because only JimushoID and NaibuID have AllowDBNull set to False.
        ''' </summary>
        Public ReadOnly Property ShinkokushoSofuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShinkokushoSofuKbn
            End Get
        End Property
        
        Public ReadOnly Property ShokanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShokan
            End Get
        End Property
        
        Public ReadOnly Property YohiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYohi
            End Get
        End Property
        
        ''' <summary>
        ''' Text columns such as ZeimuShochoName are followed by a Boolean column with the same name
        ''' plus Kbn. The two are paired only by name: no constraint or expression links them, so
        ''' either can be set or left DBNull independently of the other.
        ''' </summary>
        Public ReadOnly Property ZeimuShochoNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeimuShochoName
            End Get
        End Property
        
        Public ReadOnly Property ZeimuShochoNameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZeimuShochoNameKbn
            End Get
        End Property
        
        ''' <summary>
        ''' NozeichiAddressInyoMotoKbn is a String column even though its name ends in Kbn, unlike
        ''' the Boolean Kbn columns around it. Code that treats every Kbn column as a flag must
        ''' check the DataType first.
        ''' </summary>
        Public ReadOnly Property NozeichiAddressInyoMotoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeichiAddressInyoMotoKbn
            End Get
        End Property
        
        ''' <summary>
        ''' NozeichiAddress1 and NozeichiAddress2 are separate String columns with a single shared
        ''' Boolean flag, NozeichiAddressKbn, after them, rather than one flag per line.
        ''' </summary>
        Public ReadOnly Property NozeichiAddress1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeichiAddress1
            End Get
        End Property
        
        Public ReadOnly Property NozeichiAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeichiAddress2
            End Get
        End Property
        
        Public ReadOnly Property NozeichiAddressKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeichiAddressKbn
            End Get
        End Property
        
        Public ReadOnly Property NozeichiTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeichiTel
            End Get
        End Property
        
        Public ReadOnly Property NozeichiTelKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNozeichiTelKbn
            End Get
        End Property
        
        ''' <summary>
        ''' YagoFurigana, Yago, DaihyoshaFurigana, DaihyoshaName and KeiriTantoshaName each follow
        ''' the text-plus-Boolean-Kbn pattern, and their column order matches the column property
        ''' order here.
        ''' </summary>
        Public ReadOnly Property YagoFuriganaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYagoFurigana
            End Get
        End Property
        
        Public ReadOnly Property YagoFuriganaKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYagoFuriganaKbn
            End Get
        End Property
        
        Public ReadOnly Property YagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYago
            End Get
        End Property
        
        Public ReadOnly Property YagoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYagoKbn
            End Get
        End Property
        
        Public ReadOnly Property DaihyoshaFuriganaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaihyoshaFurigana
            End Get
        End Property
        
        Public ReadOnly Property DaihyoshaFuriganaKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaihyoshaFuriganaKbn
            End Get
        End Property
        
        Public ReadOnly Property DaihyoshaNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaihyoshaName
            End Get
        End Property
        
        Public ReadOnly Property DaihyoshaNameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDaihyoshaNameKbn
            End Get
        End Property
        
        Public ReadOnly Property KeiriTantoshaNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeiriTantoshaName
            End Get
        End Property
        
        Public ReadOnly Property KeiriTantoshaNameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeiriTantoshaNameKbn
            End Get
        End Property
        
        ''' <summary>
        ''' FromKazeiKikan, ToKazeiKikan and the two ChukanShinkokuKikan columns are Date columns.
        ''' Nothing in the schema requires the From value to precede the To value or requires both
        ''' ends of a range to be set together.
        ''' </summary>
        Public ReadOnly Property FromKazeiKikanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromKazeiKikan
            End Get
        End Property
        
        Public ReadOnly Property ToKazeiKikanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToKazeiKikan
            End Get
        End Property
        
        ''' <summary>
        ''' ShinkokushoKbn is a String column, not a Boolean one, so it can hold any code text or
        ''' DBNull.
        ''' </summary>
        Public ReadOnly Property ShinkokushoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShinkokushoKbn
            End Get
        End Property
        
        Public ReadOnly Property FromChukanShinkokuKikanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromChukanShinkokuKikan
            End Get
        End Property
        
        Public ReadOnly Property ToChukanShinkokuKikanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToChukanShinkokuKikan
            End Get
        End Property
        
        ''' <summary>
        ''' KaniKingaku1 through KaniKingaku26 are Decimal columns. Only numbers 1 to 6, 15, 17 and
        ''' 18 have a Boolean Kbn column beside them; the rest stand alone.
        ''' </summary>
        Public ReadOnly Property KaniKingaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku1
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku1KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku1Kbn
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku2
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku2KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku2Kbn
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku3
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku3KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku3Kbn
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku4
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku4KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku4Kbn
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku5
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku5KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku5Kbn
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku6
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku6KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku6Kbn
            End Get
        End Property
        
        ''' <summary>
        ''' KaniKingaku7 to KaniKingaku14 have no Kbn companion. Their column properties follow one
        ''' another directly, and in Columns they sit consecutively between KaniKingaku6Kbn and
        ''' KaniKingaku15.
        ''' </summary>
        Public ReadOnly Property KaniKingaku7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku7
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku8
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku9
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku10
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku11
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku12
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku13
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku14
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku15
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku15KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku15Kbn
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku16
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku17
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku17KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku17Kbn
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku18
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku18KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku18Kbn
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku19
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku20
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku21
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku22
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku23
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku24
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku25
            End Get
        End Property
        
        Public ReadOnly Property KaniKingaku26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKaniKingaku26
            End Get
        End Property
        
        ''' <summary>
        ''' The Yuko and Muko columns come in Boolean pairs. The schema stores each one
        ''' independently and does not force them to be opposite, so a row can hold True in both,
        ''' False in both, or DBNull in either.
        ''' </summary>
        Public ReadOnly Property KappuKijunYukoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKappuKijunYuko
            End Get
        End Property
        
        Public ReadOnly Property KappuKijunMukoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKappuKijunMuko
            End Get
        End Property
        
        Public ReadOnly Property NobebaraiKijunYukoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNobebaraiKijunYuko
            End Get
        End Property
        
        Public ReadOnly Property NobebaraiKijunMukoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNobebaraiKijunMuko
            End Get
        End Property
        
        Public ReadOnly Property KojiShinkoKijunYukoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojiShinkoKijunYuko
            End Get
        End Property
        
        Public ReadOnly Property KojiShinkoKijunMukoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKojiShinkoKijunMuko
            End Get
        End Property
        
        Public ReadOnly Property GenkinShugiYukoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenkinShugiYuko
            End Get
        End Property
        
        Public ReadOnly Property GenkinShugiMukoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenkinShugiMuko
            End Get
        End Property
        
        Public ReadOnly Property TokureiYukoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokureiYuko
            End Get
        End Property
        
        Public ReadOnly Property TokureiMukoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokureiMuko
            End Get
        End Property
        
        ''' <summary>
        ''' Each KazeiUriage group from 1 to 6 has four columns: a Decimal amount, its Boolean flag,
        ''' a Decimal rate and that rate's Boolean flag. No range rule is attached to the rate, so
        ''' any Decimal, including a negative one, is accepted.
        ''' </summary>
        Public ReadOnly Property KazeiUriage1KingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage1Kingaku
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriage1KingakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage1KingakuKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriage1RateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage1Rate
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriage1RateKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage1RateKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriage2KingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage2Kingaku
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriage2KingakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage2KingakuKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriage2RateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage2Rate
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriage2RateKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage2RateKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriage3KingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage3Kingaku
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriage3KingakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage3KingakuKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriage3RateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage3Rate
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriage3RateKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage3RateKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriage4KingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage4Kingaku
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriage4KingakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage4KingakuKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriage4RateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage4Rate
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriage4RateKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage4RateKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriage5KingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage5Kingaku
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriage5KingakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage5KingakuKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriage5RateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage5Rate
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriage5RateKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage5RateKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriage6KingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage6Kingaku
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriage6KingakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage6KingakuKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriage6RateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage6Rate
            End Get
        End Property
        
        Public ReadOnly Property KazeiUriage6RateKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiUriage6RateKbn
            End Get
        End Property
        
        ''' <summary>
        ''' TokureitekiyoYuko and TokureitekiyoMuko are another independent Boolean pair, stored
        ''' after the KazeiUriage groups.
        ''' </summary>
        Public ReadOnly Property TokureitekiyoYukoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokureitekiyoYuko
            End Get
        End Property
        
        Public ReadOnly Property TokureitekiyoMukoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTokureitekiyoMuko
            End Get
        End Property
        
        ''' <summary>
        ''' The KazeiHyojun, Shohizei and ChihoShohizei amounts are Decimal columns, each with a
        ''' Boolean Kbn. None of these columns has an expression, so the table never computes one of
        ''' these values from another; any relation between them is kept by whoever fills the row.
        ''' </summary>
        Public ReadOnly Property KazeiHyojun3PKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiHyojun3PKingaku
            End Get
        End Property
        
        Public ReadOnly Property KazeiHyojun3PKingakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiHyojun3PKingakuKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiHyojun4PKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiHyojun4PKingaku
            End Get
        End Property
        
        Public ReadOnly Property KazeiHyojun4PKingakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiHyojun4PKingakuKbn
            End Get
        End Property
        
        Public ReadOnly Property KazeiHyojun6_3PKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiHyojun6_3PKingaku
            End Get
        End Property
        
        Public ReadOnly Property KazeiHyojun6_3PKingakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKazeiHyojun6_3PKingakuKbn
            End Get
        End Property
        
        Public ReadOnly Property Shohizei3PKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizei3PKingaku
            End Get
        End Property
        
        Public ReadOnly Property Shohizei3PKingakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizei3PKingakuKbn
            End Get
        End Property
        
        Public ReadOnly Property Shohizei4PKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizei4PKingaku
            End Get
        End Property
        
        Public ReadOnly Property Shohizei4PKingakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizei4PKingakuKbn
            End Get
        End Property
        
        Public ReadOnly Property Shohizei6_3PKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizei6_3PKingaku
            End Get
        End Property
        
        Public ReadOnly Property Shohizei6_3PKingakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShohizei6_3PKingakuKbn
            End Get
        End Property
        
        Public ReadOnly Property ChihoShohizei4PKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoShohizei4PKingaku
            End Get
        End Property
        
        Public ReadOnly Property ChihoShohizei4PKingakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoShohizei4PKingakuKbn
            End Get
        End Property
        
        Public ReadOnly Property ChihoShohizei6_3PKingakuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoShohizei6_3PKingaku
            End Get
        End Property
        
        Public ReadOnly Property ChihoShohizei6_3PKingakuKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChihoShohizei6_3PKingakuKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Among the bank columns, BankKbn and ShitenKbn are String columns, while ShitenNameKbn
        ''' and KozaBangoKbn are Boolean.
        ''' </summary>
        Public ReadOnly Property BankNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankName
            End Get
        End Property
        
        Public ReadOnly Property BankKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankKbn
            End Get
        End Property
        
        Public ReadOnly Property ShitenNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShitenName
            End Get
        End Property
        
        Public ReadOnly Property ShitenNameKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShitenNameKbn
            End Get
        End Property
        
        Public ReadOnly Property ShitenKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShitenKbn
            End Get
        End Property
        
        Public ReadOnly Property YokinNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokinName
            End Get
        End Property
        
        ''' <summary>
        ''' KozaBango, YokinNo1 and YokinNo2 are String columns. A number such as "0012345"
        ''' therefore keeps its leading zeros, which a numeric column would drop.
        ''' </summary>
        Public ReadOnly Property KozaBangoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKozaBango
            End Get
        End Property
        
        Public ReadOnly Property KozaBangoKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKozaBangoKbn
            End Get
        End Property
        
        Public ReadOnly Property YubinkyokuNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYubinkyokuName
            End Get
        End Property
        
        Public ReadOnly Property YokinNo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokinNo1
            End Get
        End Property
        
        Public ReadOnly Property YokinNo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnYokinNo2
            End Get
        End Property
        
        ''' <summary>
        ''' RangaiUpper1/2 and RangaiLower1/2 are four plain String columns with no companion flags.
        ''' </summary>
        Public ReadOnly Property RangaiUpper1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRangaiUpper1
            End Get
        End Property
        
        Public ReadOnly Property RangaiUpper2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRangaiUpper2
            End Get
        End Property
        
        Public ReadOnly Property RangaiLower1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRangaiLower1
            End Get
        End Property
        
        Public ReadOnly Property RangaiLower2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRangaiLower2
            End Get
        End Property
        
        ''' <summary>
        ''' RowVersion holds a byte array, LastUpdateUserID holds text and LastUpdateTime holds a
        ''' Date. The table does not fill any of them itself, so they stay DBNull on a new row until
        ''' the caller or a data load sets them.
        ''' </summary>
        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property
        
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property
        
        Public ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every entry in Rows. That includes rows marked Deleted, which stay in the
        ''' collection until AcceptChanges removes them, so Count can be larger than the number of
        ''' live rows.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes straight into Rows: position 0 is the first row in collection order, and an
        ''' index outside 0 to Count - 1 fails in that lookup. The cast holds because this table
        ''' creates its rows through NewRowFromBuilder, which returns the typed row class.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_Shz6ShuShinkokushoKaniRow
            Get
                Return CType(Me.Rows(index),T_Shz6ShuShinkokushoKaniRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging after the base RowChanging event, so handlers attached to the
        ''' untyped event run before handlers of this one.
        ''' </summary>
        Public Event T_Shz6ShuShinkokushoKaniRowChanging As T_Shz6ShuShinkokushoKaniRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged once a change has taken effect, after the untyped RowChanged
        ''' handlers have run.
        ''' </summary>
        Public Event T_Shz6ShuShinkokushoKaniRowChanged As T_Shz6ShuShinkokushoKaniRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting before the row is marked Deleted, while its current values are
        ''' still readable.
        ''' </summary>
        Public Event T_Shz6ShuShinkokushoKaniRowDeleting As T_Shz6ShuShinkokushoKaniRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the row is marked Deleted, when reading its current
        ''' values through the row's properties is no longer possible.
        ''' </summary>
        Public Event T_Shz6ShuShinkokushoKaniRowDeleted As T_Shz6ShuShinkokushoKaniRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row made by NewT_Shz6ShuShinkokushoKaniRow. Rows.Add checks the constraints
        ''' immediately. A JimushoID/NaibuID pair that is already present raises
        ''' ConstraintException, and DBNull in either key column raises NoNullAllowedException. A
        ''' row that already belongs to a table, this one or another, is rejected.
        ''' </summary>
        Public Overloads Sub AddT_Shz6ShuShinkokushoKaniRow(ByVal row As T_Shz6ShuShinkokushoKaniRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Lets the base DataTable copy the schema, without rows, into an instance obtained through
        ''' CreateInstance. It then calls the copy's InitVars, in the same way the DataSet's Clone
        ''' refreshes its own cached field.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_Shz6ShuShinkokushoKaniDataTable = CType(MyBase.Clone,T_Shz6ShuShinkokushoKaniDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Returns the typed class, so copies the base DataTable makes through this factory, such
        ''' as in Clone, are of this type and the cast in Clone succeeds. The parameterless
        ''' constructor runs here, so the instance starts with its name and full column set.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_Shz6ShuShinkokushoKaniDataTable()
        End Function
        
        ''' <summary>
        ''' Creates each column in a fixed order, which becomes its ordinal, caches it in its field
        ''' and adds it to Columns. Every column uses MappingType.Element, so in XML each value is
        ''' written as a child element named after the column, and a DBNull cell is left out of that
        ''' XML. Changing the order changes ordinals that positional code depends on.
        ''' </summary>
        Private Sub InitClass()
            ' The arguments are name, DataType, expression and mapping. Passing Nothing as the
            ' expression makes every column a stored value rather than a computed one.
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            ' NaibuID is an Integer column, so its values compare numerically in the key. For
            ' example, 10 sorts after 9, unlike the text comparison used for JimushoID.
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnShinkokushoSofuKbn = New Global.System.Data.DataColumn("ShinkokushoSofuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShinkokushoSofuKbn)
            Me.columnShokan = New Global.System.Data.DataColumn("Shokan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShokan)
            Me.columnYohi = New Global.System.Data.DataColumn("Yohi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYohi)
            Me.columnZeimuShochoName = New Global.System.Data.DataColumn("ZeimuShochoName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeimuShochoName)
            Me.columnZeimuShochoNameKbn = New Global.System.Data.DataColumn("ZeimuShochoNameKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeimuShochoNameKbn)
            Me.columnNozeichiAddressInyoMotoKbn = New Global.System.Data.DataColumn("NozeichiAddressInyoMotoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNozeichiAddressInyoMotoKbn)
            Me.columnNozeichiAddress1 = New Global.System.Data.DataColumn("NozeichiAddress1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNozeichiAddress1)
            Me.columnNozeichiAddress2 = New Global.System.Data.DataColumn("NozeichiAddress2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNozeichiAddress2)
            Me.columnNozeichiAddressKbn = New Global.System.Data.DataColumn("NozeichiAddressKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNozeichiAddressKbn)
            Me.columnNozeichiTel = New Global.System.Data.DataColumn("NozeichiTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNozeichiTel)
            Me.columnNozeichiTelKbn = New Global.System.Data.DataColumn("NozeichiTelKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNozeichiTelKbn)
            Me.columnYagoFurigana = New Global.System.Data.DataColumn("YagoFurigana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYagoFurigana)
            Me.columnYagoFuriganaKbn = New Global.System.Data.DataColumn("YagoFuriganaKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYagoFuriganaKbn)
            Me.columnYago = New Global.System.Data.DataColumn("Yago", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYago)
            Me.columnYagoKbn = New Global.System.Data.DataColumn("YagoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYagoKbn)
            Me.columnDaihyoshaFurigana = New Global.System.Data.DataColumn("DaihyoshaFurigana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaihyoshaFurigana)
            Me.columnDaihyoshaFuriganaKbn = New Global.System.Data.DataColumn("DaihyoshaFuriganaKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaihyoshaFuriganaKbn)
            Me.columnDaihyoshaName = New Global.System.Data.DataColumn("DaihyoshaName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaihyoshaName)
            Me.columnDaihyoshaNameKbn = New Global.System.Data.DataColumn("DaihyoshaNameKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaihyoshaNameKbn)
            Me.columnKeiriTantoshaName = New Global.System.Data.DataColumn("KeiriTantoshaName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeiriTantoshaName)
            Me.columnKeiriTantoshaNameKbn = New Global.System.Data.DataColumn("KeiriTantoshaNameKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeiriTantoshaNameKbn)
            ' The period columns are typed as Date, so loading a value that cannot be converted to
            ' a date fails when the cell is set.
            Me.columnFromKazeiKikan = New Global.System.Data.DataColumn("FromKazeiKikan", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromKazeiKikan)
            Me.columnToKazeiKikan = New Global.System.Data.DataColumn("ToKazeiKikan", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToKazeiKikan)
            Me.columnShinkokushoKbn = New Global.System.Data.DataColumn("ShinkokushoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShinkokushoKbn)
            Me.columnFromChukanShinkokuKikan = New Global.System.Data.DataColumn("FromChukanShinkokuKikan", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromChukanShinkokuKikan)
            Me.columnToChukanShinkokuKikan = New Global.System.Data.DataColumn("ToChukanShinkokuKikan", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToChukanShinkokuKikan)
            ' Amount columns use Decimal, which holds exact base-10 values, so a figure such as
            ' 1234567.89 is stored without the rounding a Double would introduce.
            Me.columnKaniKingaku1 = New Global.System.Data.DataColumn("KaniKingaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku1)
            Me.columnKaniKingaku1Kbn = New Global.System.Data.DataColumn("KaniKingaku1Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku1Kbn)
            Me.columnKaniKingaku2 = New Global.System.Data.DataColumn("KaniKingaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku2)
            Me.columnKaniKingaku2Kbn = New Global.System.Data.DataColumn("KaniKingaku2Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku2Kbn)
            Me.columnKaniKingaku3 = New Global.System.Data.DataColumn("KaniKingaku3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku3)
            Me.columnKaniKingaku3Kbn = New Global.System.Data.DataColumn("KaniKingaku3Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku3Kbn)
            Me.columnKaniKingaku4 = New Global.System.Data.DataColumn("KaniKingaku4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku4)
            Me.columnKaniKingaku4Kbn = New Global.System.Data.DataColumn("KaniKingaku4Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku4Kbn)
            Me.columnKaniKingaku5 = New Global.System.Data.DataColumn("KaniKingaku5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku5)
            Me.columnKaniKingaku5Kbn = New Global.System.Data.DataColumn("KaniKingaku5Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku5Kbn)
            Me.columnKaniKingaku6 = New Global.System.Data.DataColumn("KaniKingaku6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku6)
            Me.columnKaniKingaku6Kbn = New Global.System.Data.DataColumn("KaniKingaku6Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku6Kbn)
            Me.columnKaniKingaku7 = New Global.System.Data.DataColumn("KaniKingaku7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku7)
            Me.columnKaniKingaku8 = New Global.System.Data.DataColumn("KaniKingaku8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku8)
            Me.columnKaniKingaku9 = New Global.System.Data.DataColumn("KaniKingaku9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku9)
            Me.columnKaniKingaku10 = New Global.System.Data.DataColumn("KaniKingaku10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku10)
            Me.columnKaniKingaku11 = New Global.System.Data.DataColumn("KaniKingaku11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku11)
            Me.columnKaniKingaku12 = New Global.System.Data.DataColumn("KaniKingaku12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku12)
            Me.columnKaniKingaku13 = New Global.System.Data.DataColumn("KaniKingaku13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku13)
            Me.columnKaniKingaku14 = New Global.System.Data.DataColumn("KaniKingaku14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku14)
            Me.columnKaniKingaku15 = New Global.System.Data.DataColumn("KaniKingaku15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku15)
            Me.columnKaniKingaku15Kbn = New Global.System.Data.DataColumn("KaniKingaku15Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku15Kbn)
            Me.columnKaniKingaku16 = New Global.System.Data.DataColumn("KaniKingaku16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku16)
            Me.columnKaniKingaku17 = New Global.System.Data.DataColumn("KaniKingaku17", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku17)
            Me.columnKaniKingaku17Kbn = New Global.System.Data.DataColumn("KaniKingaku17Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku17Kbn)
            Me.columnKaniKingaku18 = New Global.System.Data.DataColumn("KaniKingaku18", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku18)
            Me.columnKaniKingaku18Kbn = New Global.System.Data.DataColumn("KaniKingaku18Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku18Kbn)
            Me.columnKaniKingaku19 = New Global.System.Data.DataColumn("KaniKingaku19", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku19)
            Me.columnKaniKingaku20 = New Global.System.Data.DataColumn("KaniKingaku20", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku20)
            Me.columnKaniKingaku21 = New Global.System.Data.DataColumn("KaniKingaku21", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku21)
            Me.columnKaniKingaku22 = New Global.System.Data.DataColumn("KaniKingaku22", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku22)
            Me.columnKaniKingaku23 = New Global.System.Data.DataColumn("KaniKingaku23", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku23)
            Me.columnKaniKingaku24 = New Global.System.Data.DataColumn("KaniKingaku24", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku24)
            Me.columnKaniKingaku25 = New Global.System.Data.DataColumn("KaniKingaku25", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku25)
            Me.columnKaniKingaku26 = New Global.System.Data.DataColumn("KaniKingaku26", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKaniKingaku26)
            Me.columnKappuKijunYuko = New Global.System.Data.DataColumn("KappuKijunYuko", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKappuKijunYuko)
            Me.columnKappuKijunMuko = New Global.System.Data.DataColumn("KappuKijunMuko", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKappuKijunMuko)
            Me.columnNobebaraiKijunYuko = New Global.System.Data.DataColumn("NobebaraiKijunYuko", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNobebaraiKijunYuko)
            Me.columnNobebaraiKijunMuko = New Global.System.Data.DataColumn("NobebaraiKijunMuko", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNobebaraiKijunMuko)
            Me.columnKojiShinkoKijunYuko = New Global.System.Data.DataColumn("KojiShinkoKijunYuko", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojiShinkoKijunYuko)
            Me.columnKojiShinkoKijunMuko = New Global.System.Data.DataColumn("KojiShinkoKijunMuko", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKojiShinkoKijunMuko)
            Me.columnGenkinShugiYuko = New Global.System.Data.DataColumn("GenkinShugiYuko", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenkinShugiYuko)
            Me.columnGenkinShugiMuko = New Global.System.Data.DataColumn("GenkinShugiMuko", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenkinShugiMuko)
            Me.columnTokureiYuko = New Global.System.Data.DataColumn("TokureiYuko", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokureiYuko)
            Me.columnTokureiMuko = New Global.System.Data.DataColumn("TokureiMuko", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokureiMuko)
            Me.columnKazeiUriage1Kingaku = New Global.System.Data.DataColumn("KazeiUriage1Kingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriage1Kingaku)
            Me.columnKazeiUriage1KingakuKbn = New Global.System.Data.DataColumn("KazeiUriage1KingakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriage1KingakuKbn)
            Me.columnKazeiUriage1Rate = New Global.System.Data.DataColumn("KazeiUriage1Rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriage1Rate)
            Me.columnKazeiUriage1RateKbn = New Global.System.Data.DataColumn("KazeiUriage1RateKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriage1RateKbn)
            Me.columnKazeiUriage2Kingaku = New Global.System.Data.DataColumn("KazeiUriage2Kingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriage2Kingaku)
            Me.columnKazeiUriage2KingakuKbn = New Global.System.Data.DataColumn("KazeiUriage2KingakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriage2KingakuKbn)
            Me.columnKazeiUriage2Rate = New Global.System.Data.DataColumn("KazeiUriage2Rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriage2Rate)
            Me.columnKazeiUriage2RateKbn = New Global.System.Data.DataColumn("KazeiUriage2RateKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriage2RateKbn)
            Me.columnKazeiUriage3Kingaku = New Global.System.Data.DataColumn("KazeiUriage3Kingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriage3Kingaku)
            Me.columnKazeiUriage3KingakuKbn = New Global.System.Data.DataColumn("KazeiUriage3KingakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriage3KingakuKbn)
            Me.columnKazeiUriage3Rate = New Global.System.Data.DataColumn("KazeiUriage3Rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriage3Rate)
            Me.columnKazeiUriage3RateKbn = New Global.System.Data.DataColumn("KazeiUriage3RateKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriage3RateKbn)
            Me.columnKazeiUriage4Kingaku = New Global.System.Data.DataColumn("KazeiUriage4Kingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriage4Kingaku)
            Me.columnKazeiUriage4KingakuKbn = New Global.System.Data.DataColumn("KazeiUriage4KingakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriage4KingakuKbn)
            Me.columnKazeiUriage4Rate = New Global.System.Data.DataColumn("KazeiUriage4Rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriage4Rate)
            Me.columnKazeiUriage4RateKbn = New Global.System.Data.DataColumn("KazeiUriage4RateKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriage4RateKbn)
            Me.columnKazeiUriage5Kingaku = New Global.System.Data.DataColumn("KazeiUriage5Kingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriage5Kingaku)
            Me.columnKazeiUriage5KingakuKbn = New Global.System.Data.DataColumn("KazeiUriage5KingakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriage5KingakuKbn)
            Me.columnKazeiUriage5Rate = New Global.System.Data.DataColumn("KazeiUriage5Rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriage5Rate)
            Me.columnKazeiUriage5RateKbn = New Global.System.Data.DataColumn("KazeiUriage5RateKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriage5RateKbn)
            Me.columnKazeiUriage6Kingaku = New Global.System.Data.DataColumn("KazeiUriage6Kingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriage6Kingaku)
            Me.columnKazeiUriage6KingakuKbn = New Global.System.Data.DataColumn("KazeiUriage6KingakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriage6KingakuKbn)
            Me.columnKazeiUriage6Rate = New Global.System.Data.DataColumn("KazeiUriage6Rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriage6Rate)
            Me.columnKazeiUriage6RateKbn = New Global.System.Data.DataColumn("KazeiUriage6RateKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriage6RateKbn)
            Me.columnTokureitekiyoYuko = New Global.System.Data.DataColumn("TokureitekiyoYuko", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokureitekiyoYuko)
            Me.columnTokureitekiyoMuko = New Global.System.Data.DataColumn("TokureitekiyoMuko", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTokureitekiyoMuko)
            Me.columnKazeiHyojun3PKingaku = New Global.System.Data.DataColumn("KazeiHyojun3PKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiHyojun3PKingaku)
            Me.columnKazeiHyojun3PKingakuKbn = New Global.System.Data.DataColumn("KazeiHyojun3PKingakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiHyojun3PKingakuKbn)
            Me.columnKazeiHyojun4PKingaku = New Global.System.Data.DataColumn("KazeiHyojun4PKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiHyojun4PKingaku)
            Me.columnKazeiHyojun4PKingakuKbn = New Global.System.Data.DataColumn("KazeiHyojun4PKingakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiHyojun4PKingakuKbn)
            Me.columnKazeiHyojun6_3PKingaku = New Global.System.Data.DataColumn("KazeiHyojun6_3PKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiHyojun6_3PKingaku)
            Me.columnKazeiHyojun6_3PKingakuKbn = New Global.System.Data.DataColumn("KazeiHyojun6_3PKingakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiHyojun6_3PKingakuKbn)
            Me.columnShohizei3PKingaku = New Global.System.Data.DataColumn("Shohizei3PKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei3PKingaku)
            Me.columnShohizei3PKingakuKbn = New Global.System.Data.DataColumn("Shohizei3PKingakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei3PKingakuKbn)
            Me.columnShohizei4PKingaku = New Global.System.Data.DataColumn("Shohizei4PKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei4PKingaku)
            Me.columnShohizei4PKingakuKbn = New Global.System.Data.DataColumn("Shohizei4PKingakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei4PKingakuKbn)
            Me.columnShohizei6_3PKingaku = New Global.System.Data.DataColumn("Shohizei6_3PKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei6_3PKingaku)
            Me.columnShohizei6_3PKingakuKbn = New Global.System.Data.DataColumn("Shohizei6_3PKingakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShohizei6_3PKingakuKbn)
            Me.columnChihoShohizei4PKingaku = New Global.System.Data.DataColumn("ChihoShohizei4PKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChihoShohizei4PKingaku)
            Me.columnChihoShohizei4PKingakuKbn = New Global.System.Data.DataColumn("ChihoShohizei4PKingakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChihoShohizei4PKingakuKbn)
            Me.columnChihoShohizei6_3PKingaku = New Global.System.Data.DataColumn("ChihoShohizei6_3PKingaku", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChihoShohizei6_3PKingaku)
            Me.columnChihoShohizei6_3PKingakuKbn = New Global.System.Data.DataColumn("ChihoShohizei6_3PKingakuKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChihoShohizei6_3PKingakuKbn)
            Me.columnBankName = New Global.System.Data.DataColumn("BankName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankName)
            Me.columnBankKbn = New Global.System.Data.DataColumn("BankKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankKbn)
            Me.columnShitenName = New Global.System.Data.DataColumn("ShitenName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShitenName)
            Me.columnShitenNameKbn = New Global.System.Data.DataColumn("ShitenNameKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShitenNameKbn)
            Me.columnShitenKbn = New Global.System.Data.DataColumn("ShitenKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShitenKbn)
            Me.columnYokinName = New Global.System.Data.DataColumn("YokinName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYokinName)
            Me.columnKozaBango = New Global.System.Data.DataColumn("KozaBango", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKozaBango)
            Me.columnKozaBangoKbn = New Global.System.Data.DataColumn("KozaBangoKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKozaBangoKbn)
            Me.columnYubinkyokuName = New Global.System.Data.DataColumn("YubinkyokuName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYubinkyokuName)
            Me.columnYokinNo1 = New Global.System.Data.DataColumn("YokinNo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYokinNo1)
            Me.columnYokinNo2 = New Global.System.Data.DataColumn("YokinNo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYokinNo2)
            Me.columnRangaiUpper1 = New Global.System.Data.DataColumn("RangaiUpper1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRangaiUpper1)
            Me.columnRangaiUpper2 = New Global.System.Data.DataColumn("RangaiUpper2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRangaiUpper2)
            Me.columnRangaiLower1 = New Global.System.Data.DataColumn("RangaiLower1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRangaiLower1)
            Me.columnRangaiLower2 = New Global.System.Data.DataColumn("RangaiLower2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRangaiLower2)
            ' RowVersion uses Byte() as its DataType, so each cell holds a whole array or DBNull.
            ' The typed RowVersion property throws when the cell is DBNull.
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            ' The constraint is built after all the columns exist because it references the two
            ' cached column fields. The final True makes it the table's primary key, so Rows.Find
            ' can look up a row by a two-value key such as {"J01", 3}, and a second row with that
            ' same pair is rejected.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, true))
            ' Both key columns are explicitly non-nullable. Because a new row's cells start as
            ' DBNull, both values must be assigned before the row is added.
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            ' Sets case sensitivity on the table itself, so the key comparison stays
            ' case-sensitive even when this table is used outside the DataSet that would otherwise
            ' supply the setting.
            Me.CaseSensitive = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached row shaped by this table's schema. No column defines a default value,
        ''' so every cell, including both keys, starts as DBNull until it is assigned. The row is
        ''' not in Rows until AddT_Shz6ShuShinkokushoKaniRow is called.
        ''' </summary>
        Public Function NewT_Shz6ShuShinkokushoKaniRow() As T_Shz6ShuShinkokushoKaniRow
            Return CType(Me.NewRow,T_Shz6ShuShinkokushoKaniRow)
        End Function
        
        ''' <summary>
        ''' Called by the base table for every row it creates. This is what makes rows from NewRow,
        ''' from Rows.Add with a value array, or from loading data arrive as instances of the typed
        ''' row class.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_Shz6ShuShinkokushoKaniRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class it uses, so arrays of rows it builds, such as the
        ''' results of Select, have the typed element type.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_Shz6ShuShinkokushoKaniRow)
        End Function
        
        ''' <summary>
        ''' The base handler raises the untyped RowChanged event first. The typed event then carries
        ''' the same row, cast to the typed class, and the same Action, such as Add, Change or
        ''' Commit.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent T_Shz6ShuShinkokushoKaniRowChanged(Me, New T_Shz6ShuShinkokushoKaniRowChangeEvent(CType(e.Row,T_Shz6ShuShinkokushoKaniRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs before a proposed change is applied, so handlers see the row still holding its
        ''' previous values. An exception thrown by a handler propagates out of the operation that
        ''' started the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent T_Shz6ShuShinkokushoKaniRowChanging(Me, New T_Shz6ShuShinkokushoKaniRowChangeEvent(CType(e.Row,T_Shz6ShuShinkokushoKaniRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Passes on the deletion after the base event, with Action set to Delete. The row stays in
        ''' Rows until AcceptChanges.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent T_Shz6ShuShinkokushoKaniRowDeleted(Me, New T_Shz6ShuShinkokushoKaniRowChangeEvent(CType(e.Row,T_Shz6ShuShinkokushoKaniRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Fires before the row is marked Deleted, so handlers can still read its current values,
        ''' for example the key pair, through the row's properties.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent T_Shz6ShuShinkokushoKaniRowDeleting(Me, New T_Shz6ShuShinkokushoKaniRowChangeEvent(CType(e.Row,T_Shz6ShuShinkokushoKaniRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection altogether instead of marking it
        ''' Deleted. The row therefore leaves no Deleted entry behind for later change tracking;
        ''' calling Delete on the row is the way to keep that entry.
        ''' </summary>
        Public Sub RemoveT_Shz6ShuShinkokushoKaniRow(ByVal row As T_Shz6ShuShinkokushoKaniRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    Partial Public Class T_Shz6ShuShinkokushoKaniRow
        ''' <summary>
        ''' Caches the owning table, cast to the typed class, so every property can reach its column
        ''' objects without looking up Table and casting each time. The builder reaches this
        ''' constructor only through NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Shz6ShuShinkokushoKani = CType(Me.Table,T_Shz6ShuShinkokushoKaniDataTable)
        End Sub
        
        ''' <summary>
        ''' Properties with the N prefix read and write the raw cell as Object. They can return
        ''' DBNull.Value and can store DBNull.Value to clear a cell, which a typed Integer or
        ''' Boolean setter cannot do.
        ''' </summary>
        Public Property NJimushoID() As Object
            Get
                ' The cell is found through the column's current ColumnName, so each access
                ' performs a name lookup in Columns. Renaming the column keeps the property
                ' working, because the name is read live from the cached DataColumn.
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The typed getter passes the raw cell to NullReplace.NStr, so what a DBNull cell turns
        ''' into is decided by that helper, not by a StrongTypingException as in RowVersion. The
        ''' setter stores the String unchanged.
        ''' </summary>
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz6ShuShinkokushoKani.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to the Integer key column. Assigning DBNull.Value here to a row already in
        ''' the table is refused, because NaibuID does not allow nulls.
        ''' </summary>
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads the key through NullReplace.NInt, so a row whose NaibuID is still DBNull, such as
        ''' a fresh NewT_Shz6ShuShinkokushoKaniRow, yields that helper's result rather than an
        ''' error.
        ''' </summary>
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableT_Shz6ShuShinkokushoKani.NaibuIDColumn.ColumnName))
            End Get
            Set
                ' Assigning an Integer always stores a number. There is no typed way to clear the
                ' key, and the column would reject DBNull anyway once the row is in the table.
                Me(Me.tableT_Shz6ShuShinkokushoKani.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NShinkokushoSofuKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.ShinkokushoSofuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.ShinkokushoSofuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Converts the raw flag through NullReplace.NBool, so a DBNull flag reads as whatever that
        ''' helper returns. Use NShinkokushoSofuKbn to tell DBNull apart from a stored value.
        ''' </summary>
        Public Property ShinkokushoSofuKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.ShinkokushoSofuKbnColumn.ColumnName))
            End Get
            Set
                ' The Boolean setter stores True or False only. To return the flag to DBNull,
                ' assign DBNull.Value through NShinkokushoSofuKbn.
                Me(Me.tableT_Shz6ShuShinkokushoKani.ShinkokushoSofuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NShokan() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.ShokanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.ShokanColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shokan, Yohi and ZeimuShochoName follow the same pattern: the typed getter goes through
        ''' NStr and the setter writes the String straight into the cell.
        ''' </summary>
        Public Property Shokan() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz6ShuShinkokushoKani.ShokanColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.ShokanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NYohi() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.YohiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.YohiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Yohi() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz6ShuShinkokushoKani.YohiColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.YohiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NZeimuShochoName() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.ZeimuShochoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.ZeimuShochoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeimuShochoName() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz6ShuShinkokushoKani.ZeimuShochoNameColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.ZeimuShochoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NZeimuShochoNameKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.ZeimuShochoNameKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.ZeimuShochoNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each Boolean Kbn property reads through NBool, so a DBNull flag cannot be detected
        ''' through the typed getter; check the matching N property against DBNull.Value instead.
        ''' </summary>
        Public Property ZeimuShochoNameKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.ZeimuShochoNameKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.ZeimuShochoNameKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNozeichiAddressInyoMotoKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.NozeichiAddressInyoMotoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.NozeichiAddressInyoMotoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Although this Kbn is a String column, its typed property goes through NStr like the text
        ''' columns, not through NBool.
        ''' </summary>
        Public Property NozeichiAddressInyoMotoKbn() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz6ShuShinkokushoKani.NozeichiAddressInyoMotoKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.NozeichiAddressInyoMotoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNozeichiAddress1() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.NozeichiAddress1Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.NozeichiAddress1Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The two address lines are read and written separately; nothing here joins them or keeps
        ''' them consistent with NozeichiAddressKbn.
        ''' </summary>
        Public Property NozeichiAddress1() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz6ShuShinkokushoKani.NozeichiAddress1Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.NozeichiAddress1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NNozeichiAddress2() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.NozeichiAddress2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.NozeichiAddress2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiAddress2() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz6ShuShinkokushoKani.NozeichiAddress2Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.NozeichiAddress2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NNozeichiAddressKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.NozeichiAddressKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.NozeichiAddressKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiAddressKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.NozeichiAddressKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.NozeichiAddressKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNozeichiTel() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.NozeichiTelColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.NozeichiTelColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NozeichiTel is stored as text, so formatting such as hyphens or leading zeros is kept
        ''' exactly as assigned.
        ''' </summary>
        Public Property NozeichiTel() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz6ShuShinkokushoKani.NozeichiTelColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.NozeichiTelColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NNozeichiTelKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.NozeichiTelKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.NozeichiTelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NozeichiTelKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.NozeichiTelKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.NozeichiTelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NYagoFurigana() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.YagoFuriganaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.YagoFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Furigana and name properties for Yago come in pairs with their Boolean Kbn flags, each
        ''' stored in its own cell and changed independently.
        ''' </summary>
        Public Property YagoFurigana() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz6ShuShinkokushoKani.YagoFuriganaColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.YagoFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NYagoFuriganaKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.YagoFuriganaKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.YagoFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YagoFuriganaKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.YagoFuriganaKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.YagoFuriganaKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NYago() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.YagoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.YagoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Yago() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz6ShuShinkokushoKani.YagoColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.YagoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NYagoKbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.YagoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.YagoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property YagoKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuShinkokushoKani.YagoKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.YagoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Object access to DaihyoshaFurigana. This property, like the others with the N
        ''' prefix, reads and writes the cell exactly as stored, without any conversion.
        ''' </summary>
        Public Property NDaihyoshaFurigana() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.DaihyoshaFuriganaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.DaihyoshaFuriganaColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads the YokinNo2 cell through NStr. The setter writes the String as given into the
        ''' String column.
        ''' </summary>
        Public Property YokinNo2() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz6ShuShinkokushoKani.YokinNo2Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.YokinNo2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NRangaiUpper1() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.RangaiUpper1Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.RangaiUpper1Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Rangai text properties go through NStr on read and store the given String on write,
        ''' one cell each.
        ''' </summary>
        Public Property RangaiUpper1() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz6ShuShinkokushoKani.RangaiUpper1Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.RangaiUpper1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NRangaiUpper2() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.RangaiUpper2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.RangaiUpper2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RangaiUpper2() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz6ShuShinkokushoKani.RangaiUpper2Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.RangaiUpper2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NRangaiLower1() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.RangaiLower1Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.RangaiLower1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RangaiLower1() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz6ShuShinkokushoKani.RangaiLower1Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.RangaiLower1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NRangaiLower2() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.RangaiLower2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.RangaiLower2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RangaiLower2() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz6ShuShinkokushoKani.RangaiLower2Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.RangaiLower2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to the RowVersion cell. This is the way to test for DBNull.Value before using
        ''' the typed RowVersion property, which throws in that case.
        ''' </summary>
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the getters built on NullReplace, this one casts directly. A DBNull cell cannot
        ''' become Byte(), so the InvalidCastException is caught and rethrown as
        ''' StrongTypingException with the original as its inner exception. A row just made by
        ''' NewT_Shz6ShuShinkokushoKaniRow hits this until RowVersion is set.
        ''' </summary>
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableT_Shz6ShuShinkokushoKani.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    ' The message names the table and the column, so the failure can be traced to
                    ' this cell without the stack trace.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to the user stamp. The table never writes it on its own, so it stays DBNull
        ''' unless it is assigned or loaded.
        ''' </summary>
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads the user stamp through NStr and writes the String directly.
        ''' </summary>
        Public Property LastUpdateUserID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz6ShuShinkokushoKani.LastUpdateUserIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to the time stamp, needed to check for DBNull.Value before calling
        ''' LastUpdateTime.
        ''' </summary>
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_Shz6ShuShinkokushoKani.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Casts the cell to Date directly. A DBNull cell raises InvalidCastException, which
        ''' becomes StrongTypingException, so read NLastUpdateTime first on rows that may not have
        ''' been stamped.
        ''' </summary>
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_Shz6ShuShinkokushoKani.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuShinkokushoKani' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuShinkokushoKani.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Clears the cell by storing DBNull.Value through the DataColumn object rather than by
        ''' name. This is the only way, besides NKeiriTantoshaName, to empty the column once text
        ''' has been set.
        ''' </summary>
        Public Sub SetKeiriTantoshaNameNull()
            Me(Me.tableT_Shz6ShuShinkokushoKani.KeiriTantoshaNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DataRow.IsNull tests the row's current value for DBNull, so this returns True for a
        ''' fresh row and False as soon as any Date is assigned.
        ''' </summary>
        Public Function IsFromKazeiKikanNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuShinkokushoKani.FromKazeiKikanColumn)
        End Function
        
        Public Function IsToKazeiKikanNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuShinkokushoKani.ToKazeiKikanColumn)
        End Function
        
        ''' <summary>
        ''' ShinkokushoKbn is a String column, so an empty string counts as a value here; only
        ''' DBNull makes this return True.
        ''' </summary>
        Public Function IsShinkokushoKbnNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuShinkokushoKani.ShinkokushoKbnColumn)
        End Function
        
        Public Function IsFromChukanShinkokuKikanNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuShinkokushoKani.FromChukanShinkokuKikanColumn)
        End Function
        
        Public Function IsToChukanShinkokuKikanNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuShinkokushoKani.ToChukanShinkokuKikanColumn)
        End Function
        
        ''' <summary>
        ''' Tests the Decimal cell directly, so a stored 0 is reported as not null. This is the way
        ''' to tell "no amount" from "amount zero", which the typed getters cannot do.
        ''' </summary>
        Public Function IsKaniKingaku1Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku1Column)
        End Function
        
        ''' <summary>
        ''' After this call IsKaniKingaku1Null returns True until a new amount is assigned. The
        ''' companion KaniKingaku1Kbn flag is left unchanged.
        ''' </summary>
        Public Sub SetKaniKingaku1Null()
            Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku1Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The Is and Set pairs for KaniKingaku6, 10, 13, 15, 16, 21 and 24 behave like those for
        ''' KaniKingaku1: each one checks or clears a single Decimal cell.
        ''' </summary>
        Public Function IsKaniKingaku6Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku6Column)
        End Function
        
        Public Sub SetKaniKingaku6Null()
            Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku6Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku10Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku10Column)
        End Function
        
        Public Sub SetKaniKingaku10Null()
            Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku10Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku13Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku13Column)
        End Function
        
        Public Sub SetKaniKingaku13Null()
            Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku13Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku15Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku15Column)
        End Function
        
        Public Sub SetKaniKingaku15Null()
            Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku15Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku16Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku16Column)
        End Function
        
        Public Sub SetKaniKingaku16Null()
            Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku16Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku21Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku21Column)
        End Function
        
        Public Sub SetKaniKingaku21Null()
            Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku21Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKaniKingaku24Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku24Column)
        End Function
        
        Public Sub SetKaniKingaku24Null()
            Me(Me.tableT_Shz6ShuShinkokushoKani.KaniKingaku24Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' For the Yuko/Muko pairs, a False value and a DBNull value are different states; these
        ''' checks separate them, while NBool-based getters may not.
        ''' </summary>
        Public Function IsKappuKijunYukoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuShinkokushoKani.KappuKijunYukoColumn)
        End Function
        
        Public Function IsKappuKijunMukoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuShinkokushoKani.KappuKijunMukoColumn)
        End Function
        
        Public Function IsNobebaraiKijunYukoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuShinkokushoKani.NobebaraiKijunYukoColumn)
        End Function
        
        Public Function IsNobebaraiKijunMukoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuShinkokushoKani.NobebaraiKijunMukoColumn)
        End Function
        
        Public Function IsKojiShinkoKijunYukoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuShinkokushoKani.KojiShinkoKijunYukoColumn)
        End Function
        
        Public Function IsKojiShinkoKijunMukoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuShinkokushoKani.KojiShinkoKijunMukoColumn)
        End Function
        
        Public Function IsGenkinShugiYukoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuShinkokushoKani.GenkinShugiYukoColumn)
        End Function
        
        Public Function IsGenkinShugiMukoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuShinkokushoKani.GenkinShugiMukoColumn)
        End Function
        
        Public Function IsTokureiYukoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuShinkokushoKani.TokureiYukoColumn)
        End Function
        
        Public Function IsTokureiMukoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuShinkokushoKani.TokureiMukoColumn)
        End Function
        
        ''' <summary>
        ''' Checks whether the KazeiUriage1 amount has been set. Its rate and flag columns each have
        ''' their own state, so a row can hold an amount with a DBNull rate.
        ''' </summary>
        Public Function IsKazeiUriage1KingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage1KingakuColumn)
        End Function
        
        ''' <summary>
        ''' Clears only the amount. KazeiUriage1Rate and both Kbn flags keep their values.
        ''' </summary>
        Public Sub SetKazeiUriage1KingakuNull()
            Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage1KingakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiUriage2KingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage2KingakuColumn)
        End Function
        
        Public Sub SetKazeiUriage2KingakuNull()
            Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage2KingakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiUriage3KingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage3KingakuColumn)
        End Function
        
        Public Sub SetKazeiUriage3KingakuNull()
            Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage3KingakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiUriage4KingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage4KingakuColumn)
        End Function
        
        Public Sub SetKazeiUriage4KingakuNull()
            Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage4KingakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiUriage5KingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage5KingakuColumn)
        End Function
        
        Public Sub SetKazeiUriage5KingakuNull()
            Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage5KingakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears the KazeiUriage6 amount. The next method clears its rate; the two calls are
        ''' independent of each other.
        ''' </summary>
        Public Sub SetKazeiUriage6KingakuNull()
            Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage6KingakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears the KazeiUriage6 rate only. The amount and the flags of group 6 are not touched.
        ''' </summary>
        Public Sub SetKazeiUriage6RateNull()
            Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiUriage6RateColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsTokureitekiyoYukoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuShinkokushoKani.TokureitekiyoYukoColumn)
        End Function
        
        Public Function IsTokureitekiyoMukoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuShinkokushoKani.TokureitekiyoMukoColumn)
        End Function
        
        ''' <summary>
        ''' The tax-base and tax amount checks each look at one Decimal cell, so a stored 0 reads as
        ''' present and only DBNull returns True.
        ''' </summary>
        Public Function IsKazeiHyojun3PKingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuShinkokushoKani.KazeiHyojun3PKingakuColumn)
        End Function
        
        Public Sub SetKazeiHyojun3PKingakuNull()
            Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiHyojun3PKingakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKazeiHyojun4PKingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuShinkokushoKani.KazeiHyojun4PKingakuColumn)
        End Function
        
        Public Sub SetKazeiHyojun4PKingakuNull()
            Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiHyojun4PKingakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears the 6_3P tax-base amount without affecting the 3P or 4P amounts, which are
        ''' separate columns.
        ''' </summary>
        Public Sub SetKazeiHyojun6_3PKingakuNull()
            Me(Me.tableT_Shz6ShuShinkokushoKani.KazeiHyojun6_3PKingakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsShohizei3PKingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuShinkokushoKani.Shohizei3PKingakuColumn)
        End Function
        
        Public Sub SetShohizei3PKingakuNull()
            Me(Me.tableT_Shz6ShuShinkokushoKani.Shohizei3PKingakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsShohizei4PKingakuNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuShinkokushoKani.Shohizei4PKingakuColumn)
        End Function
        
        Public Sub SetShohizei4PKingakuNull()
            Me(Me.tableT_Shz6ShuShinkokushoKani.Shohizei4PKingakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetShohizei6_3PKingakuNull()
            Me(Me.tableT_Shz6ShuShinkokushoKani.Shohizei6_3PKingakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears the ChihoShohizei 4P amount. The 6_3P one is cleared separately by the following
        ''' method.
        ''' </summary>
        Public Sub SetChihoShohizei4PKingakuNull()
            Me(Me.tableT_Shz6ShuShinkokushoKani.ChihoShohizei4PKingakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetChihoShohizei6_3PKingakuNull()
            Me(Me.tableT_Shz6ShuShinkokushoKani.ChihoShohizei6_3PKingakuColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when BankName is DBNull; an empty string is a stored value.
        ''' </summary>
        Public Function IsBankNameNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuShinkokushoKani.BankNameColumn)
        End Function
        
        ''' <summary>
        ''' Lets callers tell an unset account number from an empty one before reading it through
        ''' the typed property.
        ''' </summary>
        Public Function IsKozaBangoNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuShinkokushoKani.KozaBangoColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull.Value in KozaBango. KozaBangoKbn keeps whatever flag it had.
        ''' </summary>
        Public Sub SetKozaBangoNull()
            Me(Me.tableT_Shz6ShuShinkokushoKani.KozaBangoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    ''' <summary>
    ''' Argument type for the four typed row events. It is built once per event from the base
    ''' event's row and action, and it exposes them only through read-only properties.
    ''' </summary>
    Public Class T_Shz6ShuShinkokushoKaniRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row that changed, already cast to the typed class by the table before the event is
        ''' raised.
        ''' </summary>
        Private eventRow As T_Shz6ShuShinkokushoKaniRow
        
        ''' <summary>
        ''' What happened to the row, for example Add, Change, Delete or Commit, copied from the
        ''' base event.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both values as given. Nothing checks the row for Nothing, so the table's OnRow
        ''' overrides are what guarantee a real row here.
        ''' </summary>
        Public Sub New(ByVal row As T_Shz6ShuShinkokushoKaniRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Gives handlers typed access to the affected row without another cast.
        ''' </summary>
        Public ReadOnly Property Row() As T_Shz6ShuShinkokushoKaniRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Lets a handler tell, for example, an added row from a committed one when the same event
        ''' fires for both.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
