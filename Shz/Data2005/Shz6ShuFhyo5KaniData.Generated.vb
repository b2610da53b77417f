Option Strict Off
Option Explicit On

'''<summary>
'''Shz6ShuFhyo5KaniData の型付きデータセットのうち、他の部分にないメンバー（型付きデータセット生成の形）。
'''</summary>
Partial Public Class Shz6ShuFhyo5KaniData
    ''' <summary>
    ''' Holds the same text that InitClass assigns to DataSetName, so the dataset type can be
    ''' identified without an instance. If one of the two is changed and the other is not, they stop
    ''' agreeing.
    ''' </summary>
    Public Const TypeDataSetId As String = "Shz6ShuFhyo5KaniData"
    
    ''' <summary>
    ''' Typed handle to the single table that InitClass adds. InitVars re-reads it from Tables by
    ''' its fixed name. It becomes Nothing once that table is no longer in the collection, because
    ''' the name lookup then finds nothing.
    ''' </summary>
    Private tableT_Shz6ShuFhyo5Kani As T_Shz6ShuFhyo5KaniDataTable
    
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit wrap InitClass, so the table is created and added while the
        ' dataset is in its initializing state. The collection handlers are attached only
        ' afterwards, so adding that table never reaches SchemaChanged.
        Me.BeginInit
        Me.InitClass
        ' One handler instance is shared by the Tables and Relations collections. Any removal from
        ' either collection makes SchemaChanged re-run InitVars, which re-reads the cached table
        ' field.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns the cached field rather than searching Tables. After the table is removed,
    ''' SchemaChanged has run InitVars and this property returns Nothing. Callers that may run after
    ''' schema changes should check for Nothing before using the result.
    ''' </summary>
    Public ReadOnly Property T_Shz6ShuFhyo5Kani() As T_Shz6ShuFhyo5KaniDataTable
        Get
            Return Me.tableT_Shz6ShuFhyo5Kani
        End Get
    End Property
    
    ''' <summary>
    ''' Rebuilds the schema through InitClass inside BeginInit/EndInit, as the constructor does. It
    ''' attaches no collection handlers of its own, so it adds no SchemaChanged subscription for
    ''' removals.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The CType requires that the base Clone return an instance of this class. Otherwise the cast
    ''' throws InvalidCastException before anything else runs.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As Shz6ShuFhyo5KaniData = CType(MyBase.Clone,Shz6ShuFhyo5KaniData)
        ' Rebinds the copy's typed field to the table found by name in the copy's own Tables
        ' collection. The copy's T_Shz6ShuFhyo5Kani property then refers to a table inside the
        ' copy.
        cln.InitVars
        ' The serialization mode is carried over explicitly, so the copy serializes with the same
        ' schema setting as this instance.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Convenience overload that always passes initTable = True. The table's own InitVars therefore
    ''' runs too, whenever the table is present. Clone and SchemaChanged both use this form.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks up the table by the literal name "T_Shz6ShuFhyo5Kani". If no table has that name, the
    ''' field becomes Nothing. If a table has that name but is not the typed class, CType throws
    ''' InvalidCastException. Pass False to rebind only the dataset's field and leave the table
    ''' untouched.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableT_Shz6ShuFhyo5Kani = CType(MyBase.Tables("T_Shz6ShuFhyo5Kani"),T_Shz6ShuFhyo5KaniDataTable)
        If (initTable = true) Then
            ' The Nothing check keeps InitVars usable after the table has been removed, when the
            ' lookup above yields Nothing and there is no table whose InitVars could be called.
            If (Not (Me.tableT_Shz6ShuFhyo5Kani) Is Nothing) Then
                Me.tableT_Shz6ShuFhyo5Kani.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the dataset-level schema: the name, an empty prefix, constraint checking on, the schema
    ''' included in serialization, one newly created typed table, and case-sensitive comparison.
    ''' Callers in this class wrap it in BeginInit/EndInit.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "Shz6ShuFhyo5KaniData"
        Me.Prefix = ""
        ' With EnforceConstraints on, a constraint defined on the table is checked as soon as a
        ' row is added or edited. For example, a Rows.Add that breaks a unique key fails at that
        ' call.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' A new table instance is created on every InitClass run. The field is assigned before
        ' Tables.Add, so the typed property is valid as soon as the table is in the collection.
        Me.tableT_Shz6ShuFhyo5Kani = New T_Shz6ShuFhyo5KaniDataTable()
        MyBase.Tables.Add(Me.tableT_Shz6ShuFhyo5Kani)
        ' CaseSensitive is set after the table is added. A table that has not set its own
        ' CaseSensitive reports the dataset's value, which is the value the table's copying
        ' constructor compares against.
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Acts only when e.Action is Remove; Add and Refresh changes are ignored. Calling InitVars on
    ''' removal keeps the cached field from pointing at a table that is no longer in this dataset's
    ''' Tables. For example, after Tables.Remove("T_Shz6ShuFhyo5Kani") the field and the typed
    ''' property become Nothing.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Signature shared by the table's four row events. The sender is the raising object, and e
    ''' carries the typed row and the DataRowAction.
    ''' </summary>
    Public Delegate Sub T_Shz6ShuFhyo5KaniRowChangeEventHandler(ByVal sender As Object, ByVal e As T_Shz6ShuFhyo5KaniRowChangeEvent)
    
    Partial Public Class T_Shz6ShuFhyo5KaniDataTable
        ''' <summary>
        ''' Each DataColumn field below backs the read-only ...Column property of the same name. The
        ''' row class reads and writes cells by asking those properties for ColumnName, so a field
        ''' still Nothing makes every row accessor for that column throw NullReferenceException.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Many numbered value columns are followed by a flag column with the same name plus "Kbn".
        ''' The Kbn accessors on the row class, such as Fhyo5Sanshutsu37Kbn and
        ''' Fhyo5Sanshutsu37SelectKbn, are Boolean, while Fhyo5Sanshutsu37 is read as Decimal.
        ''' </summary>
        Private columnFhyo5Kingaku1 As Global.System.Data.DataColumn
        
        Private columnFhyo5Kingaku1Kbn As Global.System.Data.DataColumn
        
        Private columnFhyo5Kingaku2 As Global.System.Data.DataColumn
        
        Private columnFhyo5Kingaku3 As Global.System.Data.DataColumn
        
        Private columnFhyo5Kingaku4 As Global.System.Data.DataColumn
        
        Private columnFhyo5Kingaku5 As Global.System.Data.DataColumn
        
        Private columnFhyo5KazeiUriage6 As Global.System.Data.DataColumn
        
        Private columnFhyo5KazeiUriage6Kbn As Global.System.Data.DataColumn
        
        Private columnFhyo5KazeiUriage7 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' For items 7 to 12 the Kbn flag sits beside the UriageRate column, not the KazeiUriage
        ''' column. Among these fields, KazeiUriage7 through KazeiUriage12 have no Kbn column of
        ''' their own.
        ''' </summary>
        Private columnFhyo5UriageRate7 As Global.System.Data.DataColumn
        
        Private columnFhyo5UriageRate7Kbn As Global.System.Data.DataColumn
        
        Private columnFhyo5KazeiUriage8 As Global.System.Data.DataColumn
        
        Private columnFhyo5UriageRate8 As Global.System.Data.DataColumn
        
        Private columnFhyo5UriageRate8Kbn As Global.System.Data.DataColumn
        
        Private columnFhyo5KazeiUriage9 As Global.System.Data.DataColumn
        
        Private columnFhyo5UriageRate9 As Global.System.Data.DataColumn
        
        Private columnFhyo5UriageRate9Kbn As Global.System.Data.DataColumn
        
        Private columnFhyo5KazeiUriage10 As Global.System.Data.DataColumn
        
        Private columnFhyo5UriageRate10 As Global.System.Data.DataColumn
        
        Private columnFhyo5UriageRate10Kbn As Global.System.Data.DataColumn
        
        Private columnFhyo5KazeiUriage11 As Global.System.Data.DataColumn
        
        Private columnFhyo5UriageRate11 As Global.System.Data.DataColumn
        
        Private columnFhyo5UriageRate11Kbn As Global.System.Data.DataColumn
        
        Private columnFhyo5KazeiUriage12 As Global.System.Data.DataColumn
        
        Private columnFhyo5UriageRate12 As Global.System.Data.DataColumn
        
        Private columnFhyo5UriageRate12Kbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Fhyo5Shouhizei13 has no Kbn column among these fields. Items 14 to 19 each pair a
        ''' Shouhizei value with a Kbn flag.
        ''' </summary>
        Private columnFhyo5Shouhizei13 As Global.System.Data.DataColumn
        
        Private columnFhyo5Shouhizei14 As Global.System.Data.DataColumn
        
        Private columnFhyo5Shouhizei14Kbn As Global.System.Data.DataColumn
        
        Private columnFhyo5Shouhizei15 As Global.System.Data.DataColumn
        
        Private columnFhyo5Shouhizei15Kbn As Global.System.Data.DataColumn
        
        Private columnFhyo5Shouhizei16 As Global.System.Data.DataColumn
        
        Private columnFhyo5Shouhizei16Kbn As Global.System.Data.DataColumn
        
        Private columnFhyo5Shouhizei17 As Global.System.Data.DataColumn
        
        Private columnFhyo5Shouhizei17Kbn As Global.System.Data.DataColumn
        
        Private columnFhyo5Shouhizei18 As Global.System.Data.DataColumn
        
        Private columnFhyo5Shouhizei18Kbn As Global.System.Data.DataColumn
        
        Private columnFhyo5Shouhizei19 As Global.System.Data.DataColumn
        
        Private columnFhyo5Shouhizei19Kbn As Global.System.Data.DataColumn
        
        Private columnFhyo5Sanshutsu20 As Global.System.Data.DataColumn
        
        Private columnFhyo5Sanshutsu20Kbn As Global.System.Data.DataColumn
        
        Private columnFhyo5Sanshutsu21 As Global.System.Data.DataColumn
        
        Private columnFhyo5Sanshutsu21Kbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Among these fields, Sanshutsu21 is the one item with a second flag, MinashiKbn, beside
        ''' its Kbn column. Code that copies or clears item 21 flags has three columns to consider,
        ''' not two.
        ''' </summary>
        Private columnFhyo5Sanshutsu21MinashiKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5Sanshutsu22 As Global.System.Data.DataColumn
        
        Private columnFhyo5Sanshutsu22Kbn As Global.System.Data.DataColumn
        
        Private columnFhyo5Sanshutsu23 As Global.System.Data.DataColumn
        
        Private columnFhyo5Sanshutsu23Kbn As Global.System.Data.DataColumn
        
        Private columnFhyo5Sanshutsu24 As Global.System.Data.DataColumn
        
        Private columnFhyo5Sanshutsu24Kbn As Global.System.Data.DataColumn
        
        Private columnFhyo5Sanshutsu25 As Global.System.Data.DataColumn
        
        Private columnFhyo5Sanshutsu25Kbn As Global.System.Data.DataColumn
        
        Private columnFhyo5Sanshutsu26 As Global.System.Data.DataColumn
        
        Private columnFhyo5Sanshutsu26Kbn As Global.System.Data.DataColumn
        
        Private columnFhyo5Sanshutsu27 As Global.System.Data.DataColumn
        
        Private columnFhyo5Sanshutsu27Kbn As Global.System.Data.DataColumn
        
        Private columnFhyo5Sanshutsu28 As Global.System.Data.DataColumn
        
        Private columnFhyo5Sanshutsu28Kbn As Global.System.Data.DataColumn
        
        Private columnFhyo5Sanshutsu29 As Global.System.Data.DataColumn
        
        Private columnFhyo5Sanshutsu29Kbn As Global.System.Data.DataColumn
        
        Private columnFhyo5Sanshutsu30 As Global.System.Data.DataColumn
        
        Private columnFhyo5Sanshutsu30Kbn As Global.System.Data.DataColumn
        
        Private columnFhyo5Sanshutsu31 As Global.System.Data.DataColumn
        
        Private columnFhyo5Sanshutsu31Kbn As Global.System.Data.DataColumn
        
        Private columnFhyo5Sanshutsu32 As Global.System.Data.DataColumn
        
        Private columnFhyo5Sanshutsu32Kbn As Global.System.Data.DataColumn
        
        Private columnFhyo5Sanshutsu33 As Global.System.Data.DataColumn
        
        Private columnFhyo5Sanshutsu33Kbn As Global.System.Data.DataColumn
        
        Private columnFhyo5Sanshutsu34 As Global.System.Data.DataColumn
        
        Private columnFhyo5Sanshutsu34Kbn As Global.System.Data.DataColumn
        
        Private columnFhyo5Sanshutsu35 As Global.System.Data.DataColumn
        
        Private columnFhyo5Sanshutsu35Kbn As Global.System.Data.DataColumn
        
        Private columnFhyo5Sanshutsu36 As Global.System.Data.DataColumn
        
        Private columnFhyo5Sanshutsu36Kbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Item 37 spans four columns: a Select value with its SelectKbn flag, and the item value
        ''' with its Kbn flag. The row class exposes SelectKbn and Kbn as Boolean and the item value
        ''' as Decimal.
        ''' </summary>
        Private columnFhyo5Sanshutsu37Select As Global.System.Data.DataColumn
        
        Private columnFhyo5Sanshutsu37SelectKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5Sanshutsu37 As Global.System.Data.DataColumn
        
        Private columnFhyo5Sanshutsu37Kbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' RowVersion, LastUpdateUserID and LastUpdateTime end the column list. The typed row
        ''' getters for RowVersion and LastUpdateTime throw StrongTypingException on DBNull instead
        ''' of substituting a value.
        ''' </summary>
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Constructor for a table created on its own, as the dataset's InitClass does. The fixed
        ''' name is set before the table's InitClass runs inside BeginInit/EndInit, so the name is
        ''' in place while that schema is built.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "T_Shz6ShuFhyo5Kani"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table and does not call InitClass. The
        ''' table passed in must belong to a dataset, because each comparison reads table.DataSet; a
        ''' detached table makes those reads throw NullReferenceException. Settings equal to the
        ''' dataset's are not assigned, so they keep following the dataset.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' For example, a case-sensitive table in a case-insensitive dataset has CaseSensitive
            ' copied. When both are True, the value is left unassigned and continues to track the
            ' dataset.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name. A table in "ja-JP" inside a dataset in "en-US"
            ' gives two different strings, so the table's Locale is copied; equal names leave
            ' Locale unassigned.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, whether or not they match the
            ' dataset's values.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Column properties hand out the cached DataColumn field unchanged. The row accessors
        ''' below go through these properties for every read and write, so this getter runs on each
        ''' cell access.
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
        
        Public ReadOnly Property Fhyo5Kingaku1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Kingaku1
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Kingaku1KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Kingaku1Kbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Kingaku2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Kingaku2
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Kingaku3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Kingaku3
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Kingaku4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Kingaku4
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Kingaku5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Kingaku5
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5KazeiUriage6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5KazeiUriage6
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5KazeiUriage6KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5KazeiUriage6Kbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5KazeiUriage7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5KazeiUriage7
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5UriageRate7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5UriageRate7
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5UriageRate7KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5UriageRate7Kbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5KazeiUriage8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5KazeiUriage8
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5UriageRate8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5UriageRate8
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5UriageRate8KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5UriageRate8Kbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5KazeiUriage9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5KazeiUriage9
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5UriageRate9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5UriageRate9
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5UriageRate9KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5UriageRate9Kbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5KazeiUriage10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5KazeiUriage10
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5UriageRate10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5UriageRate10
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5UriageRate10KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5UriageRate10Kbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5KazeiUriage11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5KazeiUriage11
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5UriageRate11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5UriageRate11
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5UriageRate11KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5UriageRate11Kbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5KazeiUriage12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5KazeiUriage12
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5UriageRate12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5UriageRate12
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5UriageRate12KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5UriageRate12Kbn
            End Get
        End Property
        
        ''' <summary>
        ''' The Shouhizei13 column property has no Kbn partner, unlike items 14 to 19 that follow
        ''' it.
        ''' </summary>
        Public ReadOnly Property Fhyo5Shouhizei13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Shouhizei13
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Shouhizei14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Shouhizei14
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Shouhizei14KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Shouhizei14Kbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Shouhizei15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Shouhizei15
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Shouhizei15KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Shouhizei15Kbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Shouhizei16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Shouhizei16
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Shouhizei16KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Shouhizei16Kbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Shouhizei17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Shouhizei17
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Shouhizei17KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Shouhizei17Kbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Shouhizei18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Shouhizei18
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Shouhizei18KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Shouhizei18Kbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Shouhizei19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Shouhizei19
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Shouhizei19KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Shouhizei19Kbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Sanshutsu20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu20
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Sanshutsu20KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu20Kbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Sanshutsu21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu21
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Sanshutsu21KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu21Kbn
            End Get
        End Property
        
        ''' <summary>
        ''' Exposes the second item 21 flag column. It is separate from Fhyo5Sanshutsu21KbnColumn,
        ''' and the two can hold different values.
        ''' </summary>
        Public ReadOnly Property Fhyo5Sanshutsu21MinashiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu21MinashiKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Sanshutsu22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu22
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Sanshutsu22KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu22Kbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Sanshutsu23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu23
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Sanshutsu23KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu23Kbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Sanshutsu24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu24
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Sanshutsu24KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu24Kbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Sanshutsu25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu25
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Sanshutsu25KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu25Kbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Sanshutsu26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu26
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Sanshutsu26KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu26Kbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Sanshutsu27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu27
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Sanshutsu27KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu27Kbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Sanshutsu28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu28
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Sanshutsu28KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu28Kbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Sanshutsu29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu29
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Sanshutsu29KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu29Kbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Sanshutsu30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu30
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Sanshutsu30KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu30Kbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Sanshutsu31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu31
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Sanshutsu31KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu31Kbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Sanshutsu32Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu32
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Sanshutsu32KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu32Kbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Sanshutsu33Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu33
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Sanshutsu33KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu33Kbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Sanshutsu34Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu34
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Sanshutsu34KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu34Kbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Sanshutsu35Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu35
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Sanshutsu35KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu35Kbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Sanshutsu36Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu36
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Sanshutsu36KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu36Kbn
            End Get
        End Property
        
        ''' <summary>
        ''' Column of the item 37 Select value. Its null state is tested with
        ''' IsFhyo5Sanshutsu37SelectNull and cleared with SetFhyo5Sanshutsu37SelectNull on the row
        ''' class.
        ''' </summary>
        Public ReadOnly Property Fhyo5Sanshutsu37SelectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu37Select
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Sanshutsu37SelectKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu37SelectKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Sanshutsu37Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu37
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5Sanshutsu37KbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5Sanshutsu37Kbn
            End Get
        End Property
        
        ''' <summary>
        ''' Column read by the row's RowVersion and NRowVersion accessors; the typed one is a Byte
        ''' array.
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
        ''' Returns Rows.Count. For example, with three rows it returns 3, and the valid Item
        ''' indexes are 0, 1 and 2.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default property, so table(i) returns the i-th row cast to the typed row class. An index
        ''' outside 0 to Count − 1 throws from the Rows collection. A row in Rows that is not a
        ''' T_Shz6ShuFhyo5KaniRow would fail the CType.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_Shz6ShuFhyo5KaniRow
            Get
                Return CType(Me.Rows(index),T_Shz6ShuFhyo5KaniRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four row events share the delegate declared in the dataset class. Handlers receive a
        ''' T_Shz6ShuFhyo5KaniRowChangeEvent carrying the typed row and the DataRowAction.
        ''' </summary>
        Public Event T_Shz6ShuFhyo5KaniRowChanging As T_Shz6ShuFhyo5KaniRowChangeEventHandler
        
        Public Event T_Shz6ShuFhyo5KaniRowChanged As T_Shz6ShuFhyo5KaniRowChangeEventHandler
        
        Public Event T_Shz6ShuFhyo5KaniRowDeleting As T_Shz6ShuFhyo5KaniRowChangeEventHandler
        
        Public Event T_Shz6ShuFhyo5KaniRowDeleted As T_Shz6ShuFhyo5KaniRowChangeEventHandler
        
        ''' <summary>
        ''' The row must be one of this table's own rows not yet added, such as one returned by its
        ''' NewRow. DataRowCollection.Add throws ArgumentException for a row of another table or one
        ''' already in Rows. With EnforceConstraints on, a constraint violation also makes the call
        ''' fail.
        ''' </summary>
        Public Overloads Sub AddT_Shz6ShuFhyo5KaniRow(ByVal row As T_Shz6ShuFhyo5KaniRow)
            Me.Rows.Add(row)
        End Sub
    End Class
    
    Partial Public Class T_Shz6ShuFhyo5KaniRow
        ''' <summary>
        ''' Reads through NBool instead of a cast, so this getter has no Try/Catch and leaves any
        ''' DBNull handling to that helper. The setter stores the Boolean as given, replacing
        ''' whatever the cell held, including DBNull.
        ''' </summary>
        Public Property Fhyo5Sanshutsu37SelectKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu37SelectKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu37SelectKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The N-prefixed Object properties give raw access to a cell. Reading returns whatever is
        ''' stored, DBNull.Value included, and writing stores the value as given. They are the way
        ''' to read or store DBNull where the typed property cannot.
        ''' </summary>
        Public Property NFhyo5Sanshutsu37() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu37Column.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu37Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of the same cell as NFhyo5Sanshutsu37, converted by NDec. Writing a Decimal
        ''' replaces any DBNull. To clear the cell, use SetFhyo5Sanshutsu37Null or assign DBNull
        ''' through NFhyo5Sanshutsu37.
        ''' </summary>
        Public Property Fhyo5Sanshutsu37() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu37Column.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu37Column.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw view of the item 37 Kbn flag. It lets a caller see DBNull directly, while the
        ''' Boolean property below passes the same value through NBool.
        ''' </summary>
        Public Property NFhyo5Sanshutsu37Kbn() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu37KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu37KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of the same cell as NFhyo5Sanshutsu37Kbn. Both address the column by name,
        ''' so a value written through one is what the other reads next.
        ''' </summary>
        Public Property Fhyo5Sanshutsu37Kbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu37KbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu37KbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to RowVersion. Reading a DBNull here returns DBNull.Value, whereas the typed
        ''' RowVersion getter below throws in that case.
        ''' </summary>
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Casts the cell to a Byte array. If the cell is DBNull, CType throws
        ''' InvalidCastException. Code that may meet DBNull should test NRowVersion with IsDBNull
        ''' before reading this property.
        ''' </summary>
        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableT_Shz6ShuFhyo5Kani.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    ' The caught InvalidCastException is passed as the inner exception. The
                    ' message, in Japanese, states that column RowVersion in table
                    ' T_Shz6ShuFhyo5Kani is DBNull.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to LastUpdateUserID, returning DBNull.Value unchanged when the cell is null.
        ''' </summary>
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view through NStr. Like the other helper-based getters it has no Try/Catch, in
        ''' contrast with RowVersion and LastUpdateTime, which throw StrongTypingException on
        ''' DBNull.
        ''' </summary>
        Public Property LastUpdateUserID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz6ShuFhyo5Kani.LastUpdateUserIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to LastUpdateTime. This is the way to store or inspect DBNull, since the Date
        ''' setter below cannot take it.
        ''' </summary>
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5Kani.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CType of a DBNull cell to Date throws InvalidCastException, which is rethrown as
        ''' StrongTypingException naming LastUpdateTime. The original exception is kept as the inner
        ''' exception.
        ''' </summary>
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_Shz6ShuFhyo5Kani.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5Kani' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5Kani.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Is...Null methods pass the DataColumn object itself to DataRow.IsNull rather than a
        ''' name. Each returns True when the cell currently holds DBNull and False otherwise,
        ''' including when it holds 0.
        ''' </summary>
        Public Function IsFhyo5Kingaku1Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Kingaku1Column)
        End Function
        
        ''' <summary>
        ''' The Set...Null methods store Convert.DBNull, which is DBNull.Value. If the column's
        ''' AllowDBNull is False, the assignment throws NoNullAllowedException. On a row already in
        ''' the table, the change is recorded like any other edit, for example turning Unchanged
        ''' into Modified.
        ''' </summary>
        Public Sub SetFhyo5Kingaku1Null()
            Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Kingaku1Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5Kingaku2Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Kingaku2Column)
        End Function
        
        Public Sub SetFhyo5Kingaku2Null()
            Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Kingaku2Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5Kingaku3Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Kingaku3Column)
        End Function
        
        Public Sub SetFhyo5Kingaku3Null()
            Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Kingaku3Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests only KazeiUriage7; the UriageRate7 column and its Kbn flag are separate cells with
        ''' their own state.
        ''' </summary>
        Public Function IsFhyo5KazeiUriage7Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage7Column)
        End Function
        
        Public Sub SetFhyo5KazeiUriage7Null()
            Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage7Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears UriageRate7 independently of KazeiUriage7. After this call the KazeiUriage7 value
        ''' and the UriageRate7Kbn flag are unchanged.
        ''' </summary>
        Public Sub SetFhyo5UriageRate7Null()
            Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate7Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5KazeiUriage8Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage8Column)
        End Function
        
        Public Sub SetFhyo5KazeiUriage8Null()
            Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage8Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5UriageRate8Null()
            Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate8Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5KazeiUriage9Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage9Column)
        End Function
        
        Public Sub SetFhyo5KazeiUriage9Null()
            Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage9Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5UriageRate9Null()
            Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate9Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Same null test pattern for item 10; IsFhyo5KazeiUriage10Null returns True right after
        ''' SetFhyo5KazeiUriage10Null.
        ''' </summary>
        Public Function IsFhyo5KazeiUriage10Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage10Column)
        End Function
        
        Public Sub SetFhyo5KazeiUriage10Null()
            Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage10Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5UriageRate10Null()
            Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate10Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5KazeiUriage11Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage11Column)
        End Function
        
        Public Sub SetFhyo5KazeiUriage11Null()
            Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage11Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5UriageRate11Null()
            Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate11Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears KazeiUriage12. Reading it back through its Object accessor then returns
        ''' DBNull.Value.
        ''' </summary>
        Public Sub SetFhyo5KazeiUriage12Null()
            Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5KazeiUriage12Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5UriageRate12Null()
            Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5UriageRate12Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests item 13, which has no Kbn flag column to keep in step.
        ''' </summary>
        Public Function IsFhyo5Shouhizei13Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei13Column)
        End Function
        
        Public Sub SetFhyo5Shouhizei13Null()
            Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei13Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the item 14 value only; Fhyo5Shouhizei14Kbn is a separate column whose null state
        ''' this ignores.
        ''' </summary>
        Public Function IsFhyo5Shouhizei14Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei14Column)
        End Function
        
        Public Sub SetFhyo5Shouhizei14Null()
            Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei14Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5Shouhizei15Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei15Column)
        End Function
        
        Public Sub SetFhyo5Shouhizei15Null()
            Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei15Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5Shouhizei16Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei16Column)
        End Function
        
        Public Sub SetFhyo5Shouhizei16Null()
            Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei16Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFhyo5Shouhizei17Null() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei17Column)
        End Function
        
        Public Sub SetFhyo5Shouhizei17Null()
            Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei17Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears the item 19 value but not its Kbn flag, so the flag keeps whatever it held
        ''' before.
        ''' </summary>
        Public Sub SetFhyo5Shouhizei19Null()
            Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Shouhizei19Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears the item 26 value and leaves Fhyo5Sanshutsu26Kbn untouched.
        ''' </summary>
        Public Sub SetFhyo5Sanshutsu26Null()
            Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu26Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5Sanshutsu30Null()
            Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu30Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5Sanshutsu33Null()
            Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu33Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5Sanshutsu35Null()
            Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu35Column) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5Sanshutsu36Null()
            Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu36Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests the item 37 Select value. The SelectKbn flag, read as Boolean through
        ''' Fhyo5Sanshutsu37SelectKbn, is a separate column and is not considered.
        ''' </summary>
        Public Function IsFhyo5Sanshutsu37SelectNull() As Boolean
            Return Me.IsNull(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu37SelectColumn)
        End Function
        
        ''' <summary>
        ''' Clears the Select value. Fhyo5Sanshutsu37SelectKbn keeps its previous value until it is
        ''' set on its own.
        ''' </summary>
        Public Sub SetFhyo5Sanshutsu37SelectNull()
            Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu37SelectColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears the item 37 value only. Afterwards NFhyo5Sanshutsu37 returns DBNull.Value, what
        ''' the Decimal property returns depends on NDec, and Fhyo5Sanshutsu37Kbn is left as it was.
        ''' </summary>
        Public Sub SetFhyo5Sanshutsu37Null()
            Me(Me.tableT_Shz6ShuFhyo5Kani.Fhyo5Sanshutsu37Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    ''' <summary>
    ''' Event arguments for the table's row events. They hold the row and the action given to the
    ''' constructor and expose both read-only, so a handler cannot replace either for later
    ''' handlers.
    ''' </summary>
    Public Class T_Shz6ShuFhyo5KaniRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As T_Shz6ShuFhyo5KaniRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both arguments without checking them. A Nothing row is kept as Nothing and
        ''' returned by Row.
        ''' </summary>
        Public Sub New(ByVal row As T_Shz6ShuFhyo5KaniRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the typed row passed to the constructor, so handlers can use its typed accessors
        ''' without a cast.
        ''' </summary>
        Public ReadOnly Property Row() As T_Shz6ShuFhyo5KaniRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the DataRowAction passed to the constructor, for example Add, Change or Delete,
        ''' describing what happened to Row.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
