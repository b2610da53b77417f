Option Strict Off
Option Explicit On

'''<summary>
'''Shz8perFhyo5KaniData の型付きデータセット（テーブル T_Shz8perFhyo5Kani）。列は 008 の SQL と呼び出し側が読む列から。
'''</summary>
Partial Public Class Shz8perFhyo5KaniData
    Inherits Global.System.Data.DataSet
    ''' <summary>
    ''' Holds the same text that InitClass assigns to DataSetName, which is also the class name.
    ''' Code that identifies this data set by the constant and code that reads DataSetName therefore
    ''' see the same value.
    ''' </summary>
    Public Const TypeDataSetId As String = "Shz8perFhyo5KaniData"
    
    ''' <summary>
    ''' Cached reference to the one table this data set holds. InitClass sets it when the table is
    ''' created, and InitVars re-reads it from Tables by name after a clone or a removal, so it
    ''' becomes Nothing once that table has been taken out of Tables.
    ''' </summary>
    Private tableT_Shz8perFhyo5Kani As T_Shz8perFhyo5KaniDataTable
    
    ''' <summary>
    ''' Builds the schema first. It then attaches SchemaChanged to both the Tables and Relations
    ''' CollectionChanged events, so a later removal from either collection re-binds the cached
    ''' table field instead of leaving it pointing at a table that is no longer in this data set.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket the schema work, so the table and its columns are added as
        ' one initialization pass before the schema handlers are hooked up.
        Me.BeginInit
        Me.InitClass
        ' One delegate serves both collections, because SchemaChanged looks only at the action and
        ' not at which collection raised the event.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns the cached field rather than looking the table up in Tables, so it is only as
    ''' current as the last InitClass or InitVars call. After the table has been removed from
    ''' Tables, SchemaChanged has set the field to Nothing, and this property returns Nothing.
    ''' </summary>
    Public ReadOnly Property T_Shz8perFhyo5Kani() As T_Shz8perFhyo5KaniDataTable
        Get
            Return Me.tableT_Shz8perFhyo5Kani
        End Get
    End Property
    
    ''' <summary>
    ''' Override that the base DataSet calls when a derived data set must lay out its own schema. It
    ''' repeats the constructor's InitClass bracket but attaches no SchemaChanged handlers, so
    ''' removals are not tracked on an instance built only this way.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Produces a schema-only copy with no rows, as DataSet.Clone does, and casts it back to this
    ''' type. The clone's cached table field is then refreshed by name so that it refers to the
    ''' table that actually sits in the clone's Tables collection.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As Shz8perFhyo5KaniData = CType(MyBase.Clone,Shz8perFhyo5KaniData)
        ' Calls the default overload with True, so the cloned table's column fields are also
        ' re-read by name and point at the clone's own columns.
        cln.InitVars
        ' Copied explicitly so the clone serializes with the same schema mode as this instance,
        ' which is IncludeSchema unless a caller has changed it.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Shorthand that refreshes both the table field and every column field of that table.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks the table up under its fixed name. If Tables holds no table of that name, the lookup
    ''' yields Nothing and so does the field. With initTable False, only the table field is
    ''' refreshed, and the column fields keep whatever they referred to before.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The CType raises InvalidCastException if a plain DataTable with this name is in Tables
        ' instead of the typed table.
        Me.tableT_Shz8perFhyo5Kani = CType(MyBase.Tables("T_Shz8perFhyo5Kani"),T_Shz8perFhyo5KaniDataTable)
        If (initTable = true) Then
            ' Column re-binding is skipped when the table is gone, so a removed table leaves the
            ' field Nothing without raising an error.
            If (Not (Me.tableT_Shz8perFhyo5Kani) Is Nothing) Then
                Me.tableT_Shz8perFhyo5Kani.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the data set's own properties and creates the single typed table. Both the constructor
    ''' and InitializeDerivedDataSet run it. Constructing the table runs that table's InitClass,
    ''' which defines all 68 columns and the two-column primary key.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "Shz8perFhyo5KaniData"
        Me.Prefix = ""
        ' With constraints enforced, the key on JimushoID and NaibuID is checked whenever a row is
        ' added or a key cell changes. For example, if a row with JimushoID "A1" and NaibuID 3
        ' already exists, adding a second row with the same pair raises ConstraintException.
        Me.EnforceConstraints = true
        ' IncludeSchema makes serialized copies carry the schema along with the data, so a
        ' receiver can rebuild the table layout from the stream.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableT_Shz8perFhyo5Kani = New T_Shz8perFhyo5KaniDataTable()
        ' Adding the table raises CollectionChanged with the Add action, which SchemaChanged
        ' ignores. In the constructor the handler is attached only after this point in any case.
        MyBase.Tables.Add(Me.tableT_Shz8perFhyo5Kani)
        ' Case-sensitive comparison means JimushoID values "a1" and "A1" count as different keys,
        ' and Select filters on string columns match case exactly.
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Reacts only to removals; Add and Refresh actions pass through untouched. After a removal,
    ''' InitVars re-reads the table by name. Removing T_Shz8perFhyo5Kani from Tables therefore makes
    ''' the T_Shz8perFhyo5Kani property return Nothing, while removing a relation simply re-binds
    ''' the same table again.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    Partial Public Class T_Shz8perFhyo5KaniDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_Shz8perFhyo5KaniRow)
        ''' <summary>
        ''' String column, first in column order and half of the primary key; DBNull is not allowed.
        ''' Every column field below is created in InitClass and re-bound by name in InitVars, so a
        ''' field's column name must match in both places.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Integer column, second half of the primary key. Together with JimushoID it must be
        ''' unique, so JimushoID "A1" may appear with NaibuID 1 and with 2, but not twice with 1.
        ''' </summary>
        Private columnNaibuID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column, third in ordinal order; the row's Fhyo5Kingaku1 property reads it
        ''' through NDec.
        ''' </summary>
        Private columnFhyo5Kingaku1 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean column added right after Fhyo5Kingaku1; the row's typed property reads it
        ''' through NBool.
        ''' </summary>
        Private columnFhyo5Kingaku1Kbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column; read by the row's Fhyo5Kingaku2 property through NDec.
        ''' </summary>
        Private columnFhyo5Kingaku2 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column; read by the row's Fhyo5Kingaku3 property through NDec.
        ''' </summary>
        Private columnFhyo5Kingaku3 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column; read by the row's Fhyo5Kingaku4 property through NDec.
        ''' </summary>
        Private columnFhyo5Kingaku4 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column; read by the row's Fhyo5Kingaku5 property through NDec.
        ''' </summary>
        Private columnFhyo5Kingaku5 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column; read by the row's Fhyo5KazeiUriage6 property through NDec.
        ''' </summary>
        Private columnFhyo5KazeiUriage6 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean column paired in name with Fhyo5KazeiUriage6; read through NBool.
        ''' </summary>
        Private columnFhyo5KazeiUriage6Kbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column; read by the row's Fhyo5KazeiUriage7 property through NDec.
        ''' </summary>
        Private columnFhyo5KazeiUriage7 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column; read by the row's Fhyo5UriageRate7 property through NDec.
        ''' </summary>
        Private columnFhyo5UriageRate7 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean column; read by the row's Fhyo5UriageRate7Kbn property through NBool.
        ''' </summary>
        Private columnFhyo5UriageRate7Kbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean column. It is created before the Decimal Fhyo5UriageRate8 column, so its ordinal
        ''' is lower than that column's.
        ''' </summary>
        Private columnFhyo5UriageRate8Kbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean column; like the other UriageRate Kbn flags, it sits in the block of flags
        ''' created before the Decimal sales and rate columns 8 to 11.
        ''' </summary>
        Private columnFhyo5UriageRate9Kbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean column in the same early block of flags; read through NBool.
        ''' </summary>
        Private columnFhyo5UriageRate10Kbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean column and the last UriageRate flag in that block; read through NBool.
        ''' </summary>
        Private columnFhyo5UriageRate11Kbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean column placed among the UriageRate flags, well before the Sanshutsu30 columns it
        ''' is named after.
        ''' </summary>
        Private columnFhyo5Sanshutsu30SelectKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column; read by the row's Fhyo5KazeiUriage8 property through NDec.
        ''' </summary>
        Private columnFhyo5KazeiUriage8 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column; read by the row's Fhyo5UriageRate8 property through NDec.
        ''' </summary>
        Private columnFhyo5UriageRate8 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column; read by the row's Fhyo5KazeiUriage9 property through NDec.
        ''' </summary>
        Private columnFhyo5KazeiUriage9 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column; read by the row's Fhyo5UriageRate9 property through NDec.
        ''' </summary>
        Private columnFhyo5UriageRate9 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column; read by the row's Fhyo5KazeiUriage10 property through NDec.
        ''' </summary>
        Private columnFhyo5KazeiUriage10 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column; read by the row's Fhyo5UriageRate10 property through NDec.
        ''' </summary>
        Private columnFhyo5UriageRate10 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column; read by the row's Fhyo5KazeiUriage11 property through NDec.
        ''' </summary>
        Private columnFhyo5KazeiUriage11 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column; read by the row's Fhyo5UriageRate11 property through NDec.
        ''' </summary>
        Private columnFhyo5UriageRate11 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column, first of six Shouhizei amounts numbered 12 to 17.
        ''' </summary>
        Private columnFhyo5Shouhizei12 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column. Its Boolean companion Fhyo5Shouhizei13Kbn is created much later, near
        ''' the end of the column list.
        ''' </summary>
        Private columnFhyo5Shouhizei13 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column; its Kbn companion also comes near the end of the column order.
        ''' </summary>
        Private columnFhyo5Shouhizei14 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column; read by the row's Fhyo5Shouhizei15 property through NDec.
        ''' </summary>
        Private columnFhyo5Shouhizei15 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column; read by the row's Fhyo5Shouhizei16 property through NDec.
        ''' </summary>
        Private columnFhyo5Shouhizei16 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column, last of the Shouhizei amounts.
        ''' </summary>
        Private columnFhyo5Shouhizei17 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column, first of the Sanshutsu amounts numbered 18 to 30, each of which is
        ''' followed in order by its Boolean Kbn column.
        ''' </summary>
        Private columnFhyo5Sanshutsu18 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean column created directly after Fhyo5Sanshutsu18.
        ''' </summary>
        Private columnFhyo5Sanshutsu18Kbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column; it is followed by two Boolean columns rather than one.
        ''' </summary>
        Private columnFhyo5Sanshutsu19 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean column; read by the row's Fhyo5Sanshutsu19Kbn property through NBool.
        ''' </summary>
        Private columnFhyo5Sanshutsu19Kbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Second Boolean column tied to Fhyo5Sanshutsu19; read through NBool.
        ''' </summary>
        Private columnFhyo5Sanshutsu19MinashiKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column; read by the row's Fhyo5Sanshutsu20 property through NDec.
        ''' </summary>
        Private columnFhyo5Sanshutsu20 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean column; read by the row's Fhyo5Sanshutsu20Kbn property through NBool.
        ''' </summary>
        Private columnFhyo5Sanshutsu20Kbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column; read by the row's Fhyo5Sanshutsu21 property through NDec.
        ''' </summary>
        Private columnFhyo5Sanshutsu21 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean column; read by the row's Fhyo5Sanshutsu21Kbn property through NBool.
        ''' </summary>
        Private columnFhyo5Sanshutsu21Kbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column; read by the row's Fhyo5Sanshutsu22 property through NDec.
        ''' </summary>
        Private columnFhyo5Sanshutsu22 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean column; read by the row's Fhyo5Sanshutsu22Kbn property through NBool.
        ''' </summary>
        Private columnFhyo5Sanshutsu22Kbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column; read by the row's Fhyo5Sanshutsu23 property through NDec.
        ''' </summary>
        Private columnFhyo5Sanshutsu23 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean column; read by the row's Fhyo5Sanshutsu23Kbn property through NBool.
        ''' </summary>
        Private columnFhyo5Sanshutsu23Kbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column; read by the row's Fhyo5Sanshutsu24 property through NDec.
        ''' </summary>
        Private columnFhyo5Sanshutsu24 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean column; read by the row's Fhyo5Sanshutsu24Kbn property through NBool.
        ''' </summary>
        Private columnFhyo5Sanshutsu24Kbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column; read by the row's Fhyo5Sanshutsu25 property through NDec.
        ''' </summary>
        Private columnFhyo5Sanshutsu25 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean column; read by the row's Fhyo5Sanshutsu25Kbn property through NBool.
        ''' </summary>
        Private columnFhyo5Sanshutsu25Kbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column; read by the row's Fhyo5Sanshutsu26 property through NDec.
        ''' </summary>
        Private columnFhyo5Sanshutsu26 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean column; read by the row's Fhyo5Sanshutsu26Kbn property through NBool.
        ''' </summary>
        Private columnFhyo5Sanshutsu26Kbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column; read by the row's Fhyo5Sanshutsu27 property through NDec.
        ''' </summary>
        Private columnFhyo5Sanshutsu27 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean column; read by the row's Fhyo5Sanshutsu27Kbn property through NBool.
        ''' </summary>
        Private columnFhyo5Sanshutsu27Kbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column; read by the row's Fhyo5Sanshutsu28 property through NDec.
        ''' </summary>
        Private columnFhyo5Sanshutsu28 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean column; read by the row's Fhyo5Sanshutsu28Kbn property through NBool.
        ''' </summary>
        Private columnFhyo5Sanshutsu28Kbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column; read by the row's Fhyo5Sanshutsu29 property through NDec.
        ''' </summary>
        Private columnFhyo5Sanshutsu29 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean column; read by the row's Fhyo5Sanshutsu29Kbn property through NBool.
        ''' </summary>
        Private columnFhyo5Sanshutsu29Kbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column, one of only three string columns in the table. The row reaches it through
        ''' NFhyo5Sanshutsu30Select and can clear it with SetFhyo5Sanshutsu30SelectNull.
        ''' </summary>
        Private columnFhyo5Sanshutsu30Select As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Decimal column; the row can read it through NDec or reset it to DBNull with
        ''' SetFhyo5Sanshutsu30Null.
        ''' </summary>
        Private columnFhyo5Sanshutsu30 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean column, the last of the Sanshutsu flags.
        ''' </summary>
        Private columnFhyo5Sanshutsu30Kbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean column that belongs by name to Fhyo5Shouhizei13, but is created after the whole
        ''' Sanshutsu block.
        ''' </summary>
        Private columnFhyo5Shouhizei13Kbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean column for Fhyo5Shouhizei14, created in the late block of flags.
        ''' </summary>
        Private columnFhyo5Shouhizei14Kbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean column for Fhyo5Shouhizei15, created in the late block of flags.
        ''' </summary>
        Private columnFhyo5Shouhizei15Kbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean column for Fhyo5Shouhizei16, created in the late block of flags.
        ''' </summary>
        Private columnFhyo5Shouhizei16Kbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Boolean column for Fhyo5Shouhizei17, the last of the late flags.
        ''' </summary>
        Private columnFhyo5Shouhizei17Kbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Byte array column named RowVersion; InitVars re-binds it by that name.
        ''' </summary>
        Private columnRowVersion As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column read by the row's LastUpdateUserID property through NStr.
        ''' </summary>
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Date column and the last column, at ordinal 67.
        ''' </summary>
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Names the table, then builds its columns and key inside BeginInit and EndInit.
        ''' CreateInstance and the data set's InitClass both create tables through this constructor,
        ''' so each such instance starts with the full 68-column schema.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "T_Shz8perFhyo5Kani"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies naming and capacity settings from another table but builds no columns and never
        ''' calls InitClass. CaseSensitive, Locale and Namespace are copied only where the source
        ''' differs from its own DataSet; otherwise this table keeps its defaults. The source table
        ''' must belong to a DataSet, because its DataSet's settings are read.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name. For example, a source table on "en-US" inside
            ' a data set on "ja-JP" gives two different names, so the table's own locale is
            ' copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whatever their values.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Column object for the first key column. Callers can use it for Rows.Find ordering or in
        ''' row indexers; the row's JimushoID and NJimushoID properties take ColumnName from it.
        ''' </summary>
        Public ReadOnly Property JimushoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJimushoID
            End Get
        End Property
        
        ''' <summary>
        ''' Column object for the second key column; used by the row's NaibuID and NNaibuID
        ''' properties.
        ''' </summary>
        Public ReadOnly Property NaibuIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaibuID
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5Kingaku1 and NFhyo5Kingaku1 properties to find their cell by
        ''' name.
        ''' </summary>
        Public ReadOnly Property Fhyo5Kingaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Kingaku1
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5Kingaku1Kbn and NFhyo5Kingaku1Kbn properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5Kingaku1KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Kingaku1Kbn
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5Kingaku2 and NFhyo5Kingaku2 properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5Kingaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Kingaku2
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5Kingaku3 and NFhyo5Kingaku3 properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5Kingaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Kingaku3
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5Kingaku4 and NFhyo5Kingaku4 properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5Kingaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Kingaku4
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5Kingaku5 and NFhyo5Kingaku5 properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5Kingaku5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Kingaku5
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5KazeiUriage6 and NFhyo5KazeiUriage6 properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5KazeiUriage6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5KazeiUriage6
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5KazeiUriage6Kbn and NFhyo5KazeiUriage6Kbn properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5KazeiUriage6KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5KazeiUriage6Kbn
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5KazeiUriage7 and NFhyo5KazeiUriage7 properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5KazeiUriage7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5KazeiUriage7
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5UriageRate7 and NFhyo5UriageRate7 properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5UriageRate7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5UriageRate7
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5UriageRate7Kbn and NFhyo5UriageRate7Kbn properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5UriageRate7KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5UriageRate7Kbn
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5UriageRate8Kbn and NFhyo5UriageRate8Kbn properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5UriageRate8KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5UriageRate8Kbn
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5UriageRate9Kbn and NFhyo5UriageRate9Kbn properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5UriageRate9KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5UriageRate9Kbn
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5UriageRate10Kbn and NFhyo5UriageRate10Kbn properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5UriageRate10KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5UriageRate10Kbn
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5UriageRate11Kbn and NFhyo5UriageRate11Kbn properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5UriageRate11KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5UriageRate11Kbn
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5Sanshutsu30SelectKbn and NFhyo5Sanshutsu30SelectKbn properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5Sanshutsu30SelectKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu30SelectKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5KazeiUriage8 and NFhyo5KazeiUriage8 properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5KazeiUriage8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5KazeiUriage8
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5UriageRate8 and NFhyo5UriageRate8 properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5UriageRate8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5UriageRate8
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5KazeiUriage9 and NFhyo5KazeiUriage9 properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5KazeiUriage9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5KazeiUriage9
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5UriageRate9 and NFhyo5UriageRate9 properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5UriageRate9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5UriageRate9
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5KazeiUriage10 and NFhyo5KazeiUriage10 properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5KazeiUriage10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5KazeiUriage10
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5UriageRate10 and NFhyo5UriageRate10 properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5UriageRate10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5UriageRate10
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5KazeiUriage11 and NFhyo5KazeiUriage11 properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5KazeiUriage11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5KazeiUriage11
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5UriageRate11 and NFhyo5UriageRate11 properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5UriageRate11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5UriageRate11
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5Shouhizei12 and NFhyo5Shouhizei12 properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5Shouhizei12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Shouhizei12
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5Shouhizei13 and NFhyo5Shouhizei13 properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5Shouhizei13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Shouhizei13
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5Shouhizei14 and NFhyo5Shouhizei14 properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5Shouhizei14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Shouhizei14
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5Shouhizei15 and NFhyo5Shouhizei15 properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5Shouhizei15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Shouhizei15
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5Shouhizei16 and NFhyo5Shouhizei16 properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5Shouhizei16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Shouhizei16
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5Shouhizei17 and NFhyo5Shouhizei17 properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5Shouhizei17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Shouhizei17
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5Sanshutsu18 and NFhyo5Sanshutsu18 properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5Sanshutsu18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu18
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5Sanshutsu18Kbn and NFhyo5Sanshutsu18Kbn properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5Sanshutsu18KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu18Kbn
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5Sanshutsu19 and NFhyo5Sanshutsu19 properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5Sanshutsu19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu19
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5Sanshutsu19Kbn and NFhyo5Sanshutsu19Kbn properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5Sanshutsu19KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu19Kbn
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5Sanshutsu19MinashiKbn and NFhyo5Sanshutsu19MinashiKbn properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5Sanshutsu19MinashiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu19MinashiKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5Sanshutsu20 and NFhyo5Sanshutsu20 properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5Sanshutsu20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu20
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5Sanshutsu20Kbn and NFhyo5Sanshutsu20Kbn properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5Sanshutsu20KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu20Kbn
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5Sanshutsu21 and NFhyo5Sanshutsu21 properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5Sanshutsu21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu21
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5Sanshutsu21Kbn and NFhyo5Sanshutsu21Kbn properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5Sanshutsu21KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu21Kbn
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5Sanshutsu22 and NFhyo5Sanshutsu22 properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5Sanshutsu22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu22
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5Sanshutsu22Kbn and NFhyo5Sanshutsu22Kbn properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5Sanshutsu22KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu22Kbn
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5Sanshutsu23 and NFhyo5Sanshutsu23 properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5Sanshutsu23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu23
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5Sanshutsu23Kbn and NFhyo5Sanshutsu23Kbn properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5Sanshutsu23KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu23Kbn
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5Sanshutsu24 and NFhyo5Sanshutsu24 properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5Sanshutsu24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu24
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5Sanshutsu24Kbn and NFhyo5Sanshutsu24Kbn properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5Sanshutsu24KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu24Kbn
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5Sanshutsu25 and NFhyo5Sanshutsu25 properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5Sanshutsu25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu25
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5Sanshutsu25Kbn and NFhyo5Sanshutsu25Kbn properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5Sanshutsu25KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu25Kbn
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5Sanshutsu26 and NFhyo5Sanshutsu26 properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5Sanshutsu26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu26
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5Sanshutsu26Kbn and NFhyo5Sanshutsu26Kbn properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5Sanshutsu26KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu26Kbn
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5Sanshutsu27 and NFhyo5Sanshutsu27 properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5Sanshutsu27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu27
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5Sanshutsu27Kbn and NFhyo5Sanshutsu27Kbn properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5Sanshutsu27KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu27Kbn
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5Sanshutsu28 and NFhyo5Sanshutsu28 properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5Sanshutsu28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu28
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5Sanshutsu28Kbn and NFhyo5Sanshutsu28Kbn properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5Sanshutsu28KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu28Kbn
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5Sanshutsu29 and NFhyo5Sanshutsu29 properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5Sanshutsu29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu29
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5Sanshutsu29Kbn and NFhyo5Sanshutsu29Kbn properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5Sanshutsu29KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu29Kbn
            End Get
        End Property
        
        ''' <summary>
        ''' Used by NFhyo5Sanshutsu30Select and by SetFhyo5Sanshutsu30SelectNull, which indexes the
        ''' row with this column object directly.
        ''' </summary>
        Public ReadOnly Property Fhyo5Sanshutsu30SelectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu30Select
            End Get
        End Property
        
        ''' <summary>
        ''' Used by Fhyo5Sanshutsu30, NFhyo5Sanshutsu30 and SetFhyo5Sanshutsu30Null.
        ''' </summary>
        Public ReadOnly Property Fhyo5Sanshutsu30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu30
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5Sanshutsu30Kbn and NFhyo5Sanshutsu30Kbn properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5Sanshutsu30KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu30Kbn
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5Shouhizei13Kbn and NFhyo5Shouhizei13Kbn properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5Shouhizei13KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Shouhizei13Kbn
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5Shouhizei14Kbn and NFhyo5Shouhizei14Kbn properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5Shouhizei14KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Shouhizei14Kbn
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5Shouhizei15Kbn and NFhyo5Shouhizei15Kbn properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5Shouhizei15KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Shouhizei15Kbn
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5Shouhizei16Kbn and NFhyo5Shouhizei16Kbn properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5Shouhizei16KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Shouhizei16Kbn
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's Fhyo5Shouhizei17Kbn and NFhyo5Shouhizei17Kbn properties.
        ''' </summary>
        Public ReadOnly Property Fhyo5Shouhizei17KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Shouhizei17Kbn
            End Get
        End Property
        
        ''' <summary>
        ''' Used by the row's LastUpdateUserID property to reach its cell by name.
        ''' </summary>
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property
        
        ''' <summary>
        ''' Counts the entries in Rows, which still include rows marked Deleted until changes are
        ''' accepted. For example, after Delete on one of three loaded rows, Count stays 3 until
        ''' AcceptChanges.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Typed indexer that accepts 0 to Count - 1; an index outside that range throws from Rows.
        ''' The cast holds because NewRowFromBuilder gives this table T_Shz8perFhyo5KaniRow rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_Shz8perFhyo5KaniRow
            Get
                Return CType(Me.Rows(index),T_Shz8perFhyo5KaniRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Attaches a row made by NewT_Shz8perFhyo5KaniRow, and this is where the key rules are
        ''' checked. A row whose NaibuID was never set fails with NoNullAllowedException, and a
        ''' JimushoID and NaibuID pair already present fails with ConstraintException. Rows.Add also
        ''' rejects a row that already belongs to a table.
        ''' </summary>
        Public Overloads Sub AddT_Shz8perFhyo5KaniRow(ByVal row As T_Shz8perFhyo5KaniRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Schema-only copy through the base, cast back to the typed table. InitVars then re-reads
        ''' every column field by name, so the clone's fields refer to the clone's own columns and
        ''' not to this table's.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_Shz8perFhyo5KaniDataTable = CType(MyBase.Clone,T_Shz8perFhyo5KaniDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Factory the base DataTable uses when it needs a fresh table of the same kind, as during
        ''' Clone, so the copy is this typed table rather than a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_Shz8perFhyo5KaniDataTable()
        End Function
        
        ''' <summary>
        ''' Re-binds each column field from Columns by its name. A name that is not present leaves
        ''' that field Nothing, and any row property using the field would then fail when it reads
        ''' ColumnName. Each name here must match the one used in InitClass.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnFhyo5Kingaku1 = MyBase.Columns("Fhyo5Kingaku1")
            Me.columnFhyo5Kingaku1Kbn = MyBase.Columns("Fhyo5Kingaku1Kbn")
            Me.columnFhyo5Kingaku2 = MyBase.Columns("Fhyo5Kingaku2")
            Me.columnFhyo5Kingaku3 = MyBase.Columns("Fhyo5Kingaku3")
            Me.columnFhyo5Kingaku4 = MyBase.Columns("Fhyo5Kingaku4")
            Me.columnFhyo5Kingaku5 = MyBase.Columns("Fhyo5Kingaku5")
            Me.columnFhyo5KazeiUriage6 = MyBase.Columns("Fhyo5KazeiUriage6")
            Me.columnFhyo5KazeiUriage6Kbn = MyBase.Columns("Fhyo5KazeiUriage6Kbn")
            Me.columnFhyo5KazeiUriage7 = MyBase.Columns("Fhyo5KazeiUriage7")
            Me.columnFhyo5UriageRate7 = MyBase.Columns("Fhyo5UriageRate7")
            Me.columnFhyo5UriageRate7Kbn = MyBase.Columns("Fhyo5UriageRate7Kbn")
            Me.columnFhyo5UriageRate8Kbn = MyBase.Columns("Fhyo5UriageRate8Kbn")
            Me.columnFhyo5UriageRate9Kbn = MyBase.Columns("Fhyo5UriageRate9Kbn")
            Me.columnFhyo5UriageRate10Kbn = MyBase.Columns("Fhyo5UriageRate10Kbn")
            Me.columnFhyo5UriageRate11Kbn = MyBase.Columns("Fhyo5UriageRate11Kbn")
            Me.columnFhyo5Sanshutsu30SelectKbn = MyBase.Columns("Fhyo5Sanshutsu30SelectKbn")
            Me.columnFhyo5KazeiUriage8 = MyBase.Columns("Fhyo5KazeiUriage8")
            Me.columnFhyo5UriageRate8 = MyBase.Columns("Fhyo5UriageRate8")
            Me.columnFhyo5KazeiUriage9 = MyBase.Columns("Fhyo5KazeiUriage9")
            Me.columnFhyo5UriageRate9 = MyBase.Columns("Fhyo5UriageRate9")
            Me.columnFhyo5KazeiUriage10 = MyBase.Columns("Fhyo5KazeiUriage10")
            Me.columnFhyo5UriageRate10 = MyBase.Columns("Fhyo5UriageRate10")
            Me.columnFhyo5KazeiUriage11 = MyBase.Columns("Fhyo5KazeiUriage11")
            Me.columnFhyo5UriageRate11 = MyBase.Columns("Fhyo5UriageRate11")
            Me.columnFhyo5Shouhizei12 = MyBase.Columns("Fhyo5Shouhizei12")
            Me.columnFhyo5Shouhizei13 = MyBase.Columns("Fhyo5Shouhizei13")
            Me.columnFhyo5Shouhizei14 = MyBase.Columns("Fhyo5Shouhizei14")
            Me.columnFhyo5Shouhizei15 = MyBase.Columns("Fhyo5Shouhizei15")
            Me.columnFhyo5Shouhizei16 = MyBase.Columns("Fhyo5Shouhizei16")
            Me.columnFhyo5Shouhizei17 = MyBase.Columns("Fhyo5Shouhizei17")
            Me.columnFhyo5Sanshutsu18 = MyBase.Columns("Fhyo5Sanshutsu18")
            Me.columnFhyo5Sanshutsu18Kbn = MyBase.Columns("Fhyo5Sanshutsu18Kbn")
            Me.columnFhyo5Sanshutsu19 = MyBase.Columns("Fhyo5Sanshutsu19")
            Me.columnFhyo5Sanshutsu19Kbn = MyBase.Columns("Fhyo5Sanshutsu19Kbn")
            Me.columnFhyo5Sanshutsu19MinashiKbn = MyBase.Columns("Fhyo5Sanshutsu19MinashiKbn")
            Me.columnFhyo5Sanshutsu20 = MyBase.Columns("Fhyo5Sanshutsu20")
            Me.columnFhyo5Sanshutsu20Kbn = MyBase.Columns("Fhyo5Sanshutsu20Kbn")
            Me.columnFhyo5Sanshutsu21 = MyBase.Columns("Fhyo5Sanshutsu21")
            Me.columnFhyo5Sanshutsu21Kbn = MyBase.Columns("Fhyo5Sanshutsu21Kbn")
            Me.columnFhyo5Sanshutsu22 = MyBase.Columns("Fhyo5Sanshutsu22")
            Me.columnFhyo5Sanshutsu22Kbn = MyBase.Columns("Fhyo5Sanshutsu22Kbn")
            Me.columnFhyo5Sanshutsu23 = MyBase.Columns("Fhyo5Sanshutsu23")
            Me.columnFhyo5Sanshutsu23Kbn = MyBase.Columns("Fhyo5Sanshutsu23Kbn")
            Me.columnFhyo5Sanshutsu24 = MyBase.Columns("Fhyo5Sanshutsu24")
            Me.columnFhyo5Sanshutsu24Kbn = MyBase.Columns("Fhyo5Sanshutsu24Kbn")
            Me.columnFhyo5Sanshutsu25 = MyBase.Columns("Fhyo5Sanshutsu25")
            Me.columnFhyo5Sanshutsu25Kbn = MyBase.Columns("Fhyo5Sanshutsu25Kbn")
            Me.columnFhyo5Sanshutsu26 = MyBase.Columns("Fhyo5Sanshutsu26")
            Me.columnFhyo5Sanshutsu26Kbn = MyBase.Columns("Fhyo5Sanshutsu26Kbn")
            Me.columnFhyo5Sanshutsu27 = MyBase.Columns("Fhyo5Sanshutsu27")
            Me.columnFhyo5Sanshutsu27Kbn = MyBase.Columns("Fhyo5Sanshutsu27Kbn")
            Me.columnFhyo5Sanshutsu28 = MyBase.Columns("Fhyo5Sanshutsu28")
            Me.columnFhyo5Sanshutsu28Kbn = MyBase.Columns("Fhyo5Sanshutsu28Kbn")
            Me.columnFhyo5Sanshutsu29 = MyBase.Columns("Fhyo5Sanshutsu29")
            Me.columnFhyo5Sanshutsu29Kbn = MyBase.Columns("Fhyo5Sanshutsu29Kbn")
            Me.columnFhyo5Sanshutsu30Select = MyBase.Columns("Fhyo5Sanshutsu30Select")
            Me.columnFhyo5Sanshutsu30 = MyBase.Columns("Fhyo5Sanshutsu30")
            Me.columnFhyo5Sanshutsu30Kbn = MyBase.Columns("Fhyo5Sanshutsu30Kbn")
            Me.columnFhyo5Shouhizei13Kbn = MyBase.Columns("Fhyo5Shouhizei13Kbn")
            Me.columnFhyo5Shouhizei14Kbn = MyBase.Columns("Fhyo5Shouhizei14Kbn")
            Me.columnFhyo5Shouhizei15Kbn = MyBase.Columns("Fhyo5Shouhizei15Kbn")
            Me.columnFhyo5Shouhizei16Kbn = MyBase.Columns("Fhyo5Shouhizei16Kbn")
            Me.columnFhyo5Shouhizei17Kbn = MyBase.Columns("Fhyo5Shouhizei17Kbn")
            ' RowVersion, LastUpdateUserID and LastUpdateTime are re-bound last, in the same order
            ' in which InitClass creates them.
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
        ''' <summary>
        ''' Creates the 68 columns in a fixed order that sets their ordinals: JimushoID is 0,
        ''' NaibuID is 1 and LastUpdateTime is 67. This order matters to anything that fills rows by
        ''' ItemArray. There are 35 Decimal, 27 Boolean and 3 String columns, plus one Integer, one
        ''' Byte() and one Date column. Each column is a stored column because its expression
        ''' argument is Nothing.
        ''' </summary>
        Private Sub InitClass()
            ' The key columns come first, so a key lookup or an ItemArray reads them at positions
            ' 0 and 1.
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            Me.columnFhyo5Kingaku1 = New Global.System.Data.DataColumn("Fhyo5Kingaku1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5Kingaku1)
            ' Like every Boolean column here, this one starts as DBNull in a new row. It holds
            ' True or False only after something assigns it.
            Me.columnFhyo5Kingaku1Kbn = New Global.System.Data.DataColumn("Fhyo5Kingaku1Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5Kingaku1Kbn)
            Me.columnFhyo5Kingaku2 = New Global.System.Data.DataColumn("Fhyo5Kingaku2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5Kingaku2)
            Me.columnFhyo5Kingaku3 = New Global.System.Data.DataColumn("Fhyo5Kingaku3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5Kingaku3)
            Me.columnFhyo5Kingaku4 = New Global.System.Data.DataColumn("Fhyo5Kingaku4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5Kingaku4)
            Me.columnFhyo5Kingaku5 = New Global.System.Data.DataColumn("Fhyo5Kingaku5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5Kingaku5)
            ' The sales and rate amounts for 6 and 7 come before the UriageRate flags, while the
            ' amounts for 8 to 11 come after them.
            Me.columnFhyo5KazeiUriage6 = New Global.System.Data.DataColumn("Fhyo5KazeiUriage6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5KazeiUriage6)
            Me.columnFhyo5KazeiUriage6Kbn = New Global.System.Data.DataColumn("Fhyo5KazeiUriage6Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5KazeiUriage6Kbn)
            Me.columnFhyo5KazeiUriage7 = New Global.System.Data.DataColumn("Fhyo5KazeiUriage7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5KazeiUriage7)
            Me.columnFhyo5UriageRate7 = New Global.System.Data.DataColumn("Fhyo5UriageRate7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5UriageRate7)
            Me.columnFhyo5UriageRate7Kbn = New Global.System.Data.DataColumn("Fhyo5UriageRate7Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5UriageRate7Kbn)
            Me.columnFhyo5UriageRate8Kbn = New Global.System.Data.DataColumn("Fhyo5UriageRate8Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5UriageRate8Kbn)
            Me.columnFhyo5UriageRate9Kbn = New Global.System.Data.DataColumn("Fhyo5UriageRate9Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5UriageRate9Kbn)
            Me.columnFhyo5UriageRate10Kbn = New Global.System.Data.DataColumn("Fhyo5UriageRate10Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5UriageRate10Kbn)
            Me.columnFhyo5UriageRate11Kbn = New Global.System.Data.DataColumn("Fhyo5UriageRate11Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5UriageRate11Kbn)
            Me.columnFhyo5Sanshutsu30SelectKbn = New Global.System.Data.DataColumn("Fhyo5Sanshutsu30SelectKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5Sanshutsu30SelectKbn)
            ' The Decimal sales and rate pairs 8 to 11 alternate: sales amount, then rate.
            Me.columnFhyo5KazeiUriage8 = New Global.System.Data.DataColumn("Fhyo5KazeiUriage8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5KazeiUriage8)
            Me.columnFhyo5UriageRate8 = New Global.System.Data.DataColumn("Fhyo5UriageRate8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5UriageRate8)
            Me.columnFhyo5KazeiUriage9 = New Global.System.Data.DataColumn("Fhyo5KazeiUriage9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5KazeiUriage9)
            Me.columnFhyo5UriageRate9 = New Global.System.Data.DataColumn("Fhyo5UriageRate9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5UriageRate9)
            Me.columnFhyo5KazeiUriage10 = New Global.System.Data.DataColumn("Fhyo5KazeiUriage10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5KazeiUriage10)
            Me.columnFhyo5UriageRate10 = New Global.System.Data.DataColumn("Fhyo5UriageRate10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5UriageRate10)
            Me.columnFhyo5KazeiUriage11 = New Global.System.Data.DataColumn("Fhyo5KazeiUriage11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5KazeiUriage11)
            Me.columnFhyo5UriageRate11 = New Global.System.Data.DataColumn("Fhyo5UriageRate11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5UriageRate11)
            ' The six Shouhizei amounts are created together; their flags come only after
            ' Fhyo5Sanshutsu30Kbn.
            Me.columnFhyo5Shouhizei12 = New Global.System.Data.DataColumn("Fhyo5Shouhizei12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5Shouhizei12)
            Me.columnFhyo5Shouhizei13 = New Global.System.Data.DataColumn("Fhyo5Shouhizei13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5Shouhizei13)
            Me.columnFhyo5Shouhizei14 = New Global.System.Data.DataColumn("Fhyo5Shouhizei14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5Shouhizei14)
            Me.columnFhyo5Shouhizei15 = New Global.System.Data.DataColumn("Fhyo5Shouhizei15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5Shouhizei15)
            Me.columnFhyo5Shouhizei16 = New Global.System.Data.DataColumn("Fhyo5Shouhizei16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5Shouhizei16)
            Me.columnFhyo5Shouhizei17 = New Global.System.Data.DataColumn("Fhyo5Shouhizei17", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5Shouhizei17)
            ' From Sanshutsu18 to Sanshutsu29, each Decimal column is followed by its Boolean Kbn
            ' column, and number 19 also has a MinashiKbn column.
            Me.columnFhyo5Sanshutsu18 = New Global.System.Data.DataColumn("Fhyo5Sanshutsu18", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5Sanshutsu18)
            Me.columnFhyo5Sanshutsu18Kbn = New Global.System.Data.DataColumn("Fhyo5Sanshutsu18Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5Sanshutsu18Kbn)
            Me.columnFhyo5Sanshutsu19 = New Global.System.Data.DataColumn("Fhyo5Sanshutsu19", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5Sanshutsu19)
            Me.columnFhyo5Sanshutsu19Kbn = New Global.System.Data.DataColumn("Fhyo5Sanshutsu19Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5Sanshutsu19Kbn)
            Me.columnFhyo5Sanshutsu19MinashiKbn = New Global.System.Data.DataColumn("Fhyo5Sanshutsu19MinashiKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5Sanshutsu19MinashiKbn)
            Me.columnFhyo5Sanshutsu20 = New Global.System.Data.DataColumn("Fhyo5Sanshutsu20", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5Sanshutsu20)
            Me.columnFhyo5Sanshutsu20Kbn = New Global.System.Data.DataColumn("Fhyo5Sanshutsu20Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5Sanshutsu20Kbn)
            Me.columnFhyo5Sanshutsu21 = New Global.System.Data.DataColumn("Fhyo5Sanshutsu21", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5Sanshutsu21)
            Me.columnFhyo5Sanshutsu21Kbn = New Global.System.Data.DataColumn("Fhyo5Sanshutsu21Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5Sanshutsu21Kbn)
            Me.columnFhyo5Sanshutsu22 = New Global.System.Data.DataColumn("Fhyo5Sanshutsu22", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5Sanshutsu22)
            Me.columnFhyo5Sanshutsu22Kbn = New Global.System.Data.DataColumn("Fhyo5Sanshutsu22Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5Sanshutsu22Kbn)
            Me.columnFhyo5Sanshutsu23 = New Global.System.Data.DataColumn("Fhyo5Sanshutsu23", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5Sanshutsu23)
            Me.columnFhyo5Sanshutsu23Kbn = New Global.System.Data.DataColumn("Fhyo5Sanshutsu23Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5Sanshutsu23Kbn)
            Me.columnFhyo5Sanshutsu24 = New Global.System.Data.DataColumn("Fhyo5Sanshutsu24", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5Sanshutsu24)
            Me.columnFhyo5Sanshutsu24Kbn = New Global.System.Data.DataColumn("Fhyo5Sanshutsu24Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5Sanshutsu24Kbn)
            Me.columnFhyo5Sanshutsu25 = New Global.System.Data.DataColumn("Fhyo5Sanshutsu25", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5Sanshutsu25)
            Me.columnFhyo5Sanshutsu25Kbn = New Global.System.Data.DataColumn("Fhyo5Sanshutsu25Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5Sanshutsu25Kbn)
            Me.columnFhyo5Sanshutsu26 = New Global.System.Data.DataColumn("Fhyo5Sanshutsu26", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5Sanshutsu26)
            Me.columnFhyo5Sanshutsu26Kbn = New Global.System.Data.DataColumn("Fhyo5Sanshutsu26Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5Sanshutsu26Kbn)
            Me.columnFhyo5Sanshutsu27 = New Global.System.Data.DataColumn("Fhyo5Sanshutsu27", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5Sanshutsu27)
            Me.columnFhyo5Sanshutsu27Kbn = New Global.System.Data.DataColumn("Fhyo5Sanshutsu27Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5Sanshutsu27Kbn)
            Me.columnFhyo5Sanshutsu28 = New Global.System.Data.DataColumn("Fhyo5Sanshutsu28", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5Sanshutsu28)
            Me.columnFhyo5Sanshutsu28Kbn = New Global.System.Data.DataColumn("Fhyo5Sanshutsu28Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5Sanshutsu28Kbn)
            Me.columnFhyo5Sanshutsu29 = New Global.System.Data.DataColumn("Fhyo5Sanshutsu29", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5Sanshutsu29)
            Me.columnFhyo5Sanshutsu29Kbn = New Global.System.Data.DataColumn("Fhyo5Sanshutsu29Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5Sanshutsu29Kbn)
            ' The one String column outside the key and update columns; it is created just before
            ' the Decimal Fhyo5Sanshutsu30.
            Me.columnFhyo5Sanshutsu30Select = New Global.System.Data.DataColumn("Fhyo5Sanshutsu30Select", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5Sanshutsu30Select)
            Me.columnFhyo5Sanshutsu30 = New Global.System.Data.DataColumn("Fhyo5Sanshutsu30", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5Sanshutsu30)
            Me.columnFhyo5Sanshutsu30Kbn = New Global.System.Data.DataColumn("Fhyo5Sanshutsu30Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5Sanshutsu30Kbn)
            Me.columnFhyo5Shouhizei13Kbn = New Global.System.Data.DataColumn("Fhyo5Shouhizei13Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5Shouhizei13Kbn)
            Me.columnFhyo5Shouhizei14Kbn = New Global.System.Data.DataColumn("Fhyo5Shouhizei14Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5Shouhizei14Kbn)
            Me.columnFhyo5Shouhizei15Kbn = New Global.System.Data.DataColumn("Fhyo5Shouhizei15Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5Shouhizei15Kbn)
            Me.columnFhyo5Shouhizei16Kbn = New Global.System.Data.DataColumn("Fhyo5Shouhizei16Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5Shouhizei16Kbn)
            Me.columnFhyo5Shouhizei17Kbn = New Global.System.Data.DataColumn("Fhyo5Shouhizei17Kbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo5Shouhizei17Kbn)
            ' The last three columns hold a byte array, a String and a Date.
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            ' The third argument, True, makes this unique constraint the primary key. Rows.Find
            ' therefore takes two values in the order JimushoID, NaibuID, for example
            ' Rows.Find(New Object() {"A1", 3}).
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, true))
            ' The key columns refuse DBNull, so a new row needs both keys set before it is added
            ' or its key cells are cleared.
            Me.columnJimushoID.AllowDBNull = false
            Me.columnNaibuID.AllowDBNull = false
            ' Table-level case sensitivity, so key lookups and Select filters compare JimushoID
            ' text exactly.
            Me.CaseSensitive = true
        End Sub
        
        ''' <summary>
        ''' Creates a detached row whose cells all start as DBNull. No key check happens until
        ''' AddT_Shz8perFhyo5KaniRow, so the two key values can be set in any order before the row
        ''' is added.
        ''' </summary>
        Public Function NewT_Shz8perFhyo5KaniRow() As T_Shz8perFhyo5KaniRow
            Return CType(Me.NewRow,T_Shz8perFhyo5KaniRow)
        End Function
        
        ''' <summary>
        ''' Called by the base when it builds rows, including through NewRow, so every row of this
        ''' table is a T_Shz8perFhyo5KaniRow. The casts in Item and NewT_Shz8perFhyo5KaniRow depend
        ''' on this.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T_Shz8perFhyo5KaniRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base which row class this table produces, for the places where it must create
        ''' typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_Shz8perFhyo5KaniRow)
        End Function
        
        ''' <summary>
        ''' Takes the row out of Rows at once instead of marking it Deleted, so the row leaves no
        ''' pending deletion behind. A row whose deletion has to reach the database is marked with
        ''' Delete instead.
        ''' </summary>
        Public Sub RemoveT_Shz8perFhyo5KaniRow(ByVal row As T_Shz8perFhyo5KaniRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    Partial Public Class T_Shz8perFhyo5KaniRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed table captured when the row is built; every property uses its column objects to
        ''' get the column names.
        ''' </summary>
        Private tableT_Shz8perFhyo5Kani As T_Shz8perFhyo5KaniDataTable
        
        ''' <summary>
        ''' The table's NewRowFromBuilder passes the builder here. The cast expects Me.Table to be a
        ''' T_Shz8perFhyo5KaniDataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT_Shz8perFhyo5Kani = CType(Me.Table,T_Shz8perFhyo5KaniDataTable)
        End Sub
        
        ''' <summary>
        ''' Raw cell as Object, which is DBNull.Value while unset. Because JimushoID rejects DBNull,
        ''' assigning DBNull.Value here on a row already in the table throws NoNullAllowedException.
        ''' </summary>
        Public Property NJimushoID() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.JimushoIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Passes the raw cell through NullReplace.NStr, so callers always get a String, even for a
        ''' detached row whose key is still DBNull. What comes back for DBNull is decided by NStr.
        ''' Changing the value on an attached row re-checks the primary key.
        ''' </summary>
        Public Property JimushoID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perFhyo5Kani.JimushoIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.JimushoIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Integer key cell as Object, DBNull.Value while unset. Like JimushoID, it cannot be
        ''' cleared on an attached row.
        ''' </summary>
        Public Property NNaibuID() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.NaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Converts the raw cell to Integer through NInt. For example, if one row holds "A1" and 3,
        ''' setting NaibuID to 3 on another attached row with JimushoID "A1" throws
        ''' ConstraintException.
        ''' </summary>
        Public Property NaibuID() As Integer
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableT_Shz8perFhyo5Kani.NaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.NaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Fhyo5Kingaku1 cell, DBNull.Value until something is stored. The column allows nulls,
        ''' so assigning DBNull.Value clears it.
        ''' </summary>
        Public Property NFhyo5Kingaku1() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Kingaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Kingaku1Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of the same cell through NDec, usable directly in arithmetic. The getter
        ''' always returns a Decimal, so NFhyo5Kingaku1 is the property to test for an unset cell.
        ''' </summary>
        Public Property Fhyo5Kingaku1() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Kingaku1Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Kingaku1Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Boolean cell, where DBNull.Value means the flag was never set.
        ''' </summary>
        Public Property NFhyo5Kingaku1Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Kingaku1KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Kingaku1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads the flag through NBool. The setter can only store True or False; clearing the flag
        ''' back to DBNull goes through NFhyo5Kingaku1Kbn.
        ''' </summary>
        Public Property Fhyo5Kingaku1Kbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Kingaku1KbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Kingaku1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Fhyo5Kingaku2 cell; test it for DBNull.Value to tell an empty cell from a stored
        ''' amount.
        ''' </summary>
        Public Property NFhyo5Kingaku2() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Kingaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Kingaku2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of Fhyo5Kingaku2 through NDec. The setter stores the Decimal as given, with
        ''' no rounding here.
        ''' </summary>
        Public Property Fhyo5Kingaku2() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Kingaku2Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Kingaku2Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Fhyo5Kingaku3 cell; assigning DBNull.Value clears it.
        ''' </summary>
        Public Property NFhyo5Kingaku3() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Kingaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Kingaku3Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of Fhyo5Kingaku3 through NDec.
        ''' </summary>
        Public Property Fhyo5Kingaku3() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Kingaku3Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Kingaku3Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Fhyo5Kingaku4 cell; assigning DBNull.Value clears it.
        ''' </summary>
        Public Property NFhyo5Kingaku4() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Kingaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Kingaku4Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of Fhyo5Kingaku4 through NDec.
        ''' </summary>
        Public Property Fhyo5Kingaku4() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Kingaku4Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Kingaku4Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Fhyo5Kingaku5 cell; assigning DBNull.Value clears it.
        ''' </summary>
        Public Property NFhyo5Kingaku5() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Kingaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Kingaku5Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of Fhyo5Kingaku5 through NDec.
        ''' </summary>
        Public Property Fhyo5Kingaku5() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Kingaku5Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Kingaku5Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Fhyo5KazeiUriage6 cell as Object, kept for callers that must see DBNull.
        ''' </summary>
        Public Property NFhyo5KazeiUriage6() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5KazeiUriage6Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5KazeiUriage6Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of Fhyo5KazeiUriage6 through NDec.
        ''' </summary>
        Public Property Fhyo5KazeiUriage6() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5KazeiUriage6Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5KazeiUriage6Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Boolean flag cell, where DBNull.Value means unset.
        ''' </summary>
        Public Property NFhyo5KazeiUriage6Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5KazeiUriage6KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5KazeiUriage6KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of Fhyo5KazeiUriage6Kbn through NBool; the setter stores only True or
        ''' False.
        ''' </summary>
        Public Property Fhyo5KazeiUriage6Kbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5KazeiUriage6KbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5KazeiUriage6KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Fhyo5KazeiUriage7 cell; assigning DBNull.Value clears it.
        ''' </summary>
        Public Property NFhyo5KazeiUriage7() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5KazeiUriage7Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5KazeiUriage7Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of Fhyo5KazeiUriage7 through NDec.
        ''' </summary>
        Public Property Fhyo5KazeiUriage7() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5KazeiUriage7Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5KazeiUriage7Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Fhyo5UriageRate7 cell; assigning DBNull.Value clears it.
        ''' </summary>
        Public Property NFhyo5UriageRate7() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5UriageRate7Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5UriageRate7Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of Fhyo5UriageRate7 through NDec. The column type is Decimal, so any
        ''' fractional rate is stored exactly as assigned.
        ''' </summary>
        Public Property Fhyo5UriageRate7() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5UriageRate7Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5UriageRate7Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Boolean flag cell for UriageRate7.
        ''' </summary>
        Public Property NFhyo5UriageRate7Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5UriageRate7KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5UriageRate7KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of Fhyo5UriageRate7Kbn through NBool.
        ''' </summary>
        Public Property Fhyo5UriageRate7Kbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5UriageRate7KbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5UriageRate7KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Boolean flag cell for UriageRate8.
        ''' </summary>
        Public Property NFhyo5UriageRate8Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5UriageRate8KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5UriageRate8KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of Fhyo5UriageRate8Kbn through NBool.
        ''' </summary>
        Public Property Fhyo5UriageRate8Kbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5UriageRate8KbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5UriageRate8KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Boolean flag cell for UriageRate9.
        ''' </summary>
        Public Property NFhyo5UriageRate9Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5UriageRate9KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5UriageRate9KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of Fhyo5UriageRate9Kbn through NBool.
        ''' </summary>
        Public Property Fhyo5UriageRate9Kbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5UriageRate9KbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5UriageRate9KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Boolean flag cell for UriageRate10.
        ''' </summary>
        Public Property NFhyo5UriageRate10Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5UriageRate10KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5UriageRate10KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of Fhyo5UriageRate10Kbn through NBool.
        ''' </summary>
        Public Property Fhyo5UriageRate10Kbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5UriageRate10KbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5UriageRate10KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Boolean flag cell for UriageRate11.
        ''' </summary>
        Public Property NFhyo5UriageRate11Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5UriageRate11KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5UriageRate11KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of Fhyo5UriageRate11Kbn through NBool.
        ''' </summary>
        Public Property Fhyo5UriageRate11Kbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5UriageRate11KbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5UriageRate11KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Boolean cell of Fhyo5Sanshutsu30SelectKbn, DBNull.Value while unset.
        ''' </summary>
        Public Property NFhyo5Sanshutsu30SelectKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu30SelectKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu30SelectKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of Fhyo5Sanshutsu30SelectKbn through NBool. It is a separate column from
        ''' the String Fhyo5Sanshutsu30Select, and setting one does not change the other.
        ''' </summary>
        Public Property Fhyo5Sanshutsu30SelectKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu30SelectKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu30SelectKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Fhyo5KazeiUriage8 cell; assigning DBNull.Value clears it.
        ''' </summary>
        Public Property NFhyo5KazeiUriage8() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5KazeiUriage8Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5KazeiUriage8Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of Fhyo5KazeiUriage8 through NDec.
        ''' </summary>
        Public Property Fhyo5KazeiUriage8() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5KazeiUriage8Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5KazeiUriage8Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Fhyo5UriageRate8 cell; assigning DBNull.Value clears it.
        ''' </summary>
        Public Property NFhyo5UriageRate8() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5UriageRate8Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5UriageRate8Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of Fhyo5UriageRate8 through NDec.
        ''' </summary>
        Public Property Fhyo5UriageRate8() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5UriageRate8Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5UriageRate8Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Fhyo5KazeiUriage9 cell; assigning DBNull.Value clears it.
        ''' </summary>
        Public Property NFhyo5KazeiUriage9() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5KazeiUriage9Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5KazeiUriage9Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of Fhyo5KazeiUriage9 through NDec.
        ''' </summary>
        Public Property Fhyo5KazeiUriage9() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5KazeiUriage9Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5KazeiUriage9Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Fhyo5UriageRate9 cell; assigning DBNull.Value clears it.
        ''' </summary>
        Public Property NFhyo5UriageRate9() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5UriageRate9Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5UriageRate9Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of Fhyo5UriageRate9 through NDec.
        ''' </summary>
        Public Property Fhyo5UriageRate9() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5UriageRate9Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5UriageRate9Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Fhyo5KazeiUriage10 cell; assigning DBNull.Value clears it.
        ''' </summary>
        Public Property NFhyo5KazeiUriage10() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5KazeiUriage10Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5KazeiUriage10Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of Fhyo5KazeiUriage10 through NDec.
        ''' </summary>
        Public Property Fhyo5KazeiUriage10() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5KazeiUriage10Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5KazeiUriage10Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Fhyo5UriageRate10 cell; assigning DBNull.Value clears it.
        ''' </summary>
        Public Property NFhyo5UriageRate10() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5UriageRate10Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5UriageRate10Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of Fhyo5UriageRate10 through NDec.
        ''' </summary>
        Public Property Fhyo5UriageRate10() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5UriageRate10Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5UriageRate10Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Fhyo5KazeiUriage11 cell; assigning DBNull.Value clears it.
        ''' </summary>
        Public Property NFhyo5KazeiUriage11() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5KazeiUriage11Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5KazeiUriage11Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of Fhyo5KazeiUriage11 through NDec.
        ''' </summary>
        Public Property Fhyo5KazeiUriage11() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5KazeiUriage11Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5KazeiUriage11Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Fhyo5UriageRate11 cell; assigning DBNull.Value clears it.
        ''' </summary>
        Public Property NFhyo5UriageRate11() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5UriageRate11Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5UriageRate11Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of Fhyo5UriageRate11 through NDec.
        ''' </summary>
        Public Property Fhyo5UriageRate11() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5UriageRate11Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5UriageRate11Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Fhyo5Shouhizei12 cell as Object, DBNull.Value while unset.
        ''' </summary>
        Public Property NFhyo5Shouhizei12() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Shouhizei12Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Shouhizei12Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of Fhyo5Shouhizei12 through NDec.
        ''' </summary>
        Public Property Fhyo5Shouhizei12() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Shouhizei12Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Shouhizei12Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Fhyo5Shouhizei13 cell; its flag is the separate column behind NFhyo5Shouhizei13Kbn.
        ''' </summary>
        Public Property NFhyo5Shouhizei13() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Shouhizei13Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Shouhizei13Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of Fhyo5Shouhizei13 through NDec. Setting it leaves Fhyo5Shouhizei13Kbn
        ''' untouched.
        ''' </summary>
        Public Property Fhyo5Shouhizei13() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Shouhizei13Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Shouhizei13Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Fhyo5Shouhizei14 cell; assigning DBNull.Value clears it.
        ''' </summary>
        Public Property NFhyo5Shouhizei14() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Shouhizei14Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Shouhizei14Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of Fhyo5Shouhizei14 through NDec.
        ''' </summary>
        Public Property Fhyo5Shouhizei14() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Shouhizei14Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Shouhizei14Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Fhyo5Shouhizei15 cell; assigning DBNull.Value clears it.
        ''' </summary>
        Public Property NFhyo5Shouhizei15() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Shouhizei15Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Shouhizei15Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of Fhyo5Shouhizei15 through NDec.
        ''' </summary>
        Public Property Fhyo5Shouhizei15() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Shouhizei15Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Shouhizei15Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Fhyo5Shouhizei16 cell; assigning DBNull.Value clears it.
        ''' </summary>
        Public Property NFhyo5Shouhizei16() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Shouhizei16Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Shouhizei16Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of Fhyo5Shouhizei16 through NDec.
        ''' </summary>
        Public Property Fhyo5Shouhizei16() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Shouhizei16Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Shouhizei16Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Fhyo5Shouhizei17 cell; assigning DBNull.Value clears it.
        ''' </summary>
        Public Property NFhyo5Shouhizei17() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Shouhizei17Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Shouhizei17Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of Fhyo5Shouhizei17 through NDec.
        ''' </summary>
        Public Property Fhyo5Shouhizei17() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Shouhizei17Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Shouhizei17Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Fhyo5Sanshutsu18 cell; assigning DBNull.Value clears it.
        ''' </summary>
        Public Property NFhyo5Sanshutsu18() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu18Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu18Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of Fhyo5Sanshutsu18 through NDec.
        ''' </summary>
        Public Property Fhyo5Sanshutsu18() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu18Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu18Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Boolean flag cell for Sanshutsu18.
        ''' </summary>
        Public Property NFhyo5Sanshutsu18Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu18KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu18KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of Fhyo5Sanshutsu18Kbn through NBool. The amount and the flag are separate
        ''' cells that are set independently.
        ''' </summary>
        Public Property Fhyo5Sanshutsu18Kbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu18KbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu18KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Fhyo5Sanshutsu19 cell; assigning DBNull.Value clears it.
        ''' </summary>
        Public Property NFhyo5Sanshutsu19() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu19Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu19Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of Fhyo5Sanshutsu19 through NDec.
        ''' </summary>
        Public Property Fhyo5Sanshutsu19() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu19Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu19Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Boolean flag cell for Sanshutsu19.
        ''' </summary>
        Public Property NFhyo5Sanshutsu19Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu19KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu19KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of Fhyo5Sanshutsu19Kbn through NBool.
        ''' </summary>
        Public Property Fhyo5Sanshutsu19Kbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu19KbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu19KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw cell of the second Boolean flag tied to Sanshutsu19.
        ''' </summary>
        Public Property NFhyo5Sanshutsu19MinashiKbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu19MinashiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu19MinashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of Fhyo5Sanshutsu19MinashiKbn through NBool. It is independent of
        ''' Fhyo5Sanshutsu19Kbn, so the two flags can hold different values.
        ''' </summary>
        Public Property Fhyo5Sanshutsu19MinashiKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu19MinashiKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu19MinashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Fhyo5Sanshutsu20 cell; assigning DBNull.Value clears it.
        ''' </summary>
        Public Property NFhyo5Sanshutsu20() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu20Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu20Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of Fhyo5Sanshutsu20 through NDec.
        ''' </summary>
        Public Property Fhyo5Sanshutsu20() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu20Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu20Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Boolean flag cell for Sanshutsu20.
        ''' </summary>
        Public Property NFhyo5Sanshutsu20Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu20KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu20KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of Fhyo5Sanshutsu20Kbn through NBool.
        ''' </summary>
        Public Property Fhyo5Sanshutsu20Kbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu20KbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu20KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Fhyo5Sanshutsu21 cell; assigning DBNull.Value clears it.
        ''' </summary>
        Public Property NFhyo5Sanshutsu21() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu21Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu21Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of Fhyo5Sanshutsu21 through NDec.
        ''' </summary>
        Public Property Fhyo5Sanshutsu21() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu21Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu21Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Boolean flag cell for Sanshutsu21.
        ''' </summary>
        Public Property NFhyo5Sanshutsu21Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu21KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu21KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of Fhyo5Sanshutsu21Kbn through NBool.
        ''' </summary>
        Public Property Fhyo5Sanshutsu21Kbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu21KbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu21KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Fhyo5Sanshutsu22 cell; assigning DBNull.Value clears it.
        ''' </summary>
        Public Property NFhyo5Sanshutsu22() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu22Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu22Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of Fhyo5Sanshutsu22 through NDec.
        ''' </summary>
        Public Property Fhyo5Sanshutsu22() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu22Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu22Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Boolean flag cell for Sanshutsu22.
        ''' </summary>
        Public Property NFhyo5Sanshutsu22Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu22KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu22KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of Fhyo5Sanshutsu22Kbn through NBool.
        ''' </summary>
        Public Property Fhyo5Sanshutsu22Kbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu22KbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu22KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Fhyo5Sanshutsu23 cell; assigning DBNull.Value clears it.
        ''' </summary>
        Public Property NFhyo5Sanshutsu23() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu23Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu23Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of Fhyo5Sanshutsu23 through NDec.
        ''' </summary>
        Public Property Fhyo5Sanshutsu23() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu23Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu23Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Boolean flag cell for Sanshutsu23.
        ''' </summary>
        Public Property NFhyo5Sanshutsu23Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu23KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu23KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of Fhyo5Sanshutsu23Kbn through NBool.
        ''' </summary>
        Public Property Fhyo5Sanshutsu23Kbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu23KbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu23KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Fhyo5Sanshutsu24 cell; assigning DBNull.Value clears it.
        ''' </summary>
        Public Property NFhyo5Sanshutsu24() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu24Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu24Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of Fhyo5Sanshutsu24 through NDec.
        ''' </summary>
        Public Property Fhyo5Sanshutsu24() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu24Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu24Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Boolean flag cell for Sanshutsu24.
        ''' </summary>
        Public Property NFhyo5Sanshutsu24Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu24KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu24KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of Fhyo5Sanshutsu24Kbn through NBool.
        ''' </summary>
        Public Property Fhyo5Sanshutsu24Kbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu24KbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu24KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Fhyo5Sanshutsu25 cell; assigning DBNull.Value clears it.
        ''' </summary>
        Public Property NFhyo5Sanshutsu25() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu25Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu25Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of Fhyo5Sanshutsu25 through NDec.
        ''' </summary>
        Public Property Fhyo5Sanshutsu25() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu25Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu25Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Boolean flag cell for Sanshutsu25.
        ''' </summary>
        Public Property NFhyo5Sanshutsu25Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu25KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu25KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of Fhyo5Sanshutsu25Kbn through NBool.
        ''' </summary>
        Public Property Fhyo5Sanshutsu25Kbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu25KbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu25KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Fhyo5Sanshutsu26 cell; assigning DBNull.Value clears it.
        ''' </summary>
        Public Property NFhyo5Sanshutsu26() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu26Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu26Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of Fhyo5Sanshutsu26 through NDec.
        ''' </summary>
        Public Property Fhyo5Sanshutsu26() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu26Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu26Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Boolean flag cell for Sanshutsu26.
        ''' </summary>
        Public Property NFhyo5Sanshutsu26Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu26KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu26KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of Fhyo5Sanshutsu26Kbn through NBool.
        ''' </summary>
        Public Property Fhyo5Sanshutsu26Kbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu26KbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu26KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Fhyo5Sanshutsu27 cell; assigning DBNull.Value clears it.
        ''' </summary>
        Public Property NFhyo5Sanshutsu27() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu27Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu27Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of Fhyo5Sanshutsu27 through NDec.
        ''' </summary>
        Public Property Fhyo5Sanshutsu27() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu27Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu27Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Boolean flag cell for Sanshutsu27.
        ''' </summary>
        Public Property NFhyo5Sanshutsu27Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu27KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu27KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of Fhyo5Sanshutsu27Kbn through NBool.
        ''' </summary>
        Public Property Fhyo5Sanshutsu27Kbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu27KbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu27KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Fhyo5Sanshutsu28 cell; assigning DBNull.Value clears it.
        ''' </summary>
        Public Property NFhyo5Sanshutsu28() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu28Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu28Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of Fhyo5Sanshutsu28 through NDec.
        ''' </summary>
        Public Property Fhyo5Sanshutsu28() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu28Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu28Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Boolean flag cell for Sanshutsu28.
        ''' </summary>
        Public Property NFhyo5Sanshutsu28Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu28KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu28KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of Fhyo5Sanshutsu28Kbn through NBool.
        ''' </summary>
        Public Property Fhyo5Sanshutsu28Kbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu28KbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu28KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Fhyo5Sanshutsu29 cell; assigning DBNull.Value clears it.
        ''' </summary>
        Public Property NFhyo5Sanshutsu29() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu29Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu29Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of Fhyo5Sanshutsu29 through NDec.
        ''' </summary>
        Public Property Fhyo5Sanshutsu29() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu29Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu29Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Boolean flag cell for Sanshutsu29.
        ''' </summary>
        Public Property NFhyo5Sanshutsu29Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu29KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu29KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of Fhyo5Sanshutsu29Kbn through NBool.
        ''' </summary>
        Public Property Fhyo5Sanshutsu29Kbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu29KbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu29KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw cell of the String column Fhyo5Sanshutsu30Select as Object. Unlike JimushoID, it
        ''' goes through no NStr conversion here, so callers receive DBNull.Value as it is.
        ''' Assigning a String stores it, and SetFhyo5Sanshutsu30SelectNull clears it.
        ''' </summary>
        Public Property NFhyo5Sanshutsu30Select() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu30SelectColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu30SelectColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Fhyo5Sanshutsu30 cell, where DBNull.Value marks an unset amount, including after
        ''' SetFhyo5Sanshutsu30Null.
        ''' </summary>
        Public Property NFhyo5Sanshutsu30() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu30Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu30Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of Fhyo5Sanshutsu30 through NDec. After SetFhyo5Sanshutsu30Null this getter
        ''' still returns a Decimal, namely whatever NDec yields for DBNull.
        ''' </summary>
        Public Property Fhyo5Sanshutsu30() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu30Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu30Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Boolean flag cell for Sanshutsu30.
        ''' </summary>
        Public Property NFhyo5Sanshutsu30Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu30KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu30KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of Fhyo5Sanshutsu30Kbn through NBool.
        ''' </summary>
        Public Property Fhyo5Sanshutsu30Kbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu30KbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu30KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw cell of the flag tied to Fhyo5Shouhizei13, DBNull.Value while unset.
        ''' </summary>
        Public Property NFhyo5Shouhizei13Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Shouhizei13KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Shouhizei13KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of Fhyo5Shouhizei13Kbn through NBool; the setter stores only True or False.
        ''' </summary>
        Public Property Fhyo5Shouhizei13Kbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Shouhizei13KbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Shouhizei13KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw cell of the flag tied to Fhyo5Shouhizei14.
        ''' </summary>
        Public Property NFhyo5Shouhizei14Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Shouhizei14KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Shouhizei14KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of Fhyo5Shouhizei14Kbn through NBool.
        ''' </summary>
        Public Property Fhyo5Shouhizei14Kbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Shouhizei14KbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Shouhizei14KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw cell of the flag tied to Fhyo5Shouhizei15.
        ''' </summary>
        Public Property NFhyo5Shouhizei15Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Shouhizei15KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Shouhizei15KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of Fhyo5Shouhizei15Kbn through NBool.
        ''' </summary>
        Public Property Fhyo5Shouhizei15Kbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Shouhizei15KbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Shouhizei15KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw cell of the flag tied to Fhyo5Shouhizei16.
        ''' </summary>
        Public Property NFhyo5Shouhizei16Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Shouhizei16KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Shouhizei16KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of Fhyo5Shouhizei16Kbn through NBool.
        ''' </summary>
        Public Property Fhyo5Shouhizei16Kbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Shouhizei16KbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Shouhizei16KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw cell of the flag tied to Fhyo5Shouhizei17.
        ''' </summary>
        Public Property NFhyo5Shouhizei17Kbn() As Object
            Get
                Return Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Shouhizei17KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Shouhizei17KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of Fhyo5Shouhizei17Kbn through NBool.
        ''' </summary>
        Public Property Fhyo5Shouhizei17Kbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Shouhizei17KbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Shouhizei17KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of the LastUpdateUserID cell through NStr, so a row with no stored user
        ''' still yields a String. The setter stores whatever String it is given.
        ''' </summary>
        Public Property LastUpdateUserID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz8perFhyo5Kani.LastUpdateUserIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz8perFhyo5Kani.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stores DBNull in the Fhyo5Sanshutsu30Select cell. It indexes the row by the column
        ''' object rather than by its name, which reaches the same cell. The column allows nulls, so
        ''' the null check passes.
        ''' </summary>
        Public Sub SetFhyo5Sanshutsu30SelectNull()
            Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu30SelectColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Stores DBNull in the Fhyo5Sanshutsu30 cell, after which NFhyo5Sanshutsu30 returns
        ''' DBNull.Value and the typed getter returns NDec's result for DBNull.
        ''' </summary>
        Public Sub SetFhyo5Sanshutsu30Null()
            Me(Me.tableT_Shz8perFhyo5Kani.Fhyo5Sanshutsu30Column) = Global.System.Convert.DBNull
        End Sub
    End Class
End Class
