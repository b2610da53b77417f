Option Strict Off
Option Explicit On

'''<summary>
'''ShzV272JigyoKazeiData の型付きデータセットのうち、他の部分にないメンバー（型付きデータセット生成の形）。
'''</summary>
Partial Public Class ShzV272JigyoKazeiData
    ''' <summary>
    ''' Holds the same text that InitClass assigns to DataSetName, so callers have a constant that
    ''' identifies this dataset type. Editing one of the two without the other leaves the constant
    ''' and the runtime name different.
    ''' </summary>
    Public Const TypeDataSetId As String = "ShzV272JigyoKazeiData"
    
    ''' <summary>
    ''' The one typed table this dataset owns. InitClass creates it and adds it to Tables. InitVars
    ''' later re-reads it from Tables by name, so the field follows the collection after a clone or
    ''' a removal and is Nothing once the table is gone.
    ''' </summary>
    Private tableT_ShzV272JigyoKazei As T_ShzV272JigyoKazeiDataTable
    
    ''' <summary>
    ''' The schema is built first and the SchemaChanged handler is attached afterwards, so the
    ''' handler does not see the table being added inside InitClass. It only sees later changes to
    ''' Tables or Relations.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket InitClass so the dataset treats the table and its settings
        ' as one initialization batch and finishes any deferred work when EndInit runs.
        Me.BeginInit
        Me.InitClass
        ' A single delegate instance is attached to both collections, so removing a table and
        ' removing a relation both reach the same SchemaChanged method.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        ' EndInit runs after the handlers are attached; by this point the table field and the
        ' Tables collection refer to the same instance.
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns the cached field without a lookup. After the table is removed from Tables,
    ''' SchemaChanged clears the field and this property returns Nothing, so callers that hold the
    ''' dataset across schema changes should check for Nothing.
    ''' </summary>
    Public ReadOnly Property T_ShzV272JigyoKazei() As T_ShzV272JigyoKazeiDataTable
        Get
            Return Me.tableT_ShzV272JigyoKazei
        End Get
    End Property
    
    ''' <summary>
    ''' Override of the DataSet hook for initializing a derived dataset. It repeats the
    ''' constructor's BeginInit, InitClass, EndInit sequence but does not attach SchemaChanged
    ''' itself.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Produces a copy of this dataset's schema, typed as ShzV272JigyoKazeiData.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' MyBase.Clone creates an instance of the runtime type and copies the schema into it;
        ' CType only narrows the returned reference.
        Dim cln As ShzV272JigyoKazeiData = CType(MyBase.Clone,ShzV272JigyoKazeiData)
        ' The copy's cached table field must point at the table in the copy's own Tables
        ' collection. InitVars re-reads it by name, so cln.T_ShzV272JigyoKazei returns the table
        ' that is in cln.Tables.
        cln.InitVars
        ' Carries the serialization mode over, so the clone writes its schema the same way this
        ' instance does. That mode is IncludeSchema unless it was changed after construction.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' The parameterless form passes True, so it refreshes both the dataset's table field and the
    ''' table's own cached members.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Brings the cached table field back in line with the Tables collection; Clone and
    ''' SchemaChanged both call it.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Tables(name) yields Nothing when no table has that name, and CType of Nothing gives
        ' Nothing, so a removed table simply clears the field. A table with that name that is not
        ' a T_ShzV272JigyoKazeiDataTable would make CType throw InvalidCastException.
        Me.tableT_ShzV272JigyoKazei = CType(MyBase.Tables("T_ShzV272JigyoKazei"),T_ShzV272JigyoKazeiDataTable)
        ' With initTable False, only the dataset's field is refreshed and the table-level InitVars
        ' is skipped.
        If (initTable = true) Then
            ' Guards the table-level refresh: after the table has been removed the field is
            ' Nothing, and calling InitVars on it would throw NullReferenceException.
            If (Not (Me.tableT_ShzV272JigyoKazei) Is Nothing) Then
                Me.tableT_ShzV272JigyoKazei.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Builds the whole schema of this dataset: names it, sets its flags and adds its single table.
    ''' It runs inside BeginInit and EndInit, called from both the constructor and
    ''' InitializeDerivedDataSet.
    ''' </summary>
    Private Sub InitClass()
        ' The same string as TypeDataSetId; DataSetName is also the root element name used when
        ' the dataset is written as XML.
        Me.DataSetName = "ShzV272JigyoKazeiData"
        Me.Prefix = ""
        ' With EnforceConstraints True, constraints defined on the table are checked as rows
        ' change, so a violating edit throws instead of being kept.
        Me.EnforceConstraints = true
        ' IncludeSchema makes serialization of the dataset carry its schema along with the data;
        ' Clone copies this mode to the copy.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The field is assigned before Tables.Add, so the cached reference and the collection
        ' entry are the same object from the start.
        Me.tableT_ShzV272JigyoKazei = New T_ShzV272JigyoKazeiDataTable()
        ' Adding the table raises CollectionChanged on Tables with the Add action. SchemaChanged
        ' ignores that action, and the constructor has not subscribed at this point anyway.
        MyBase.Tables.Add(Me.tableT_ShzV272JigyoKazei)
        ' Set after the table has joined. A table that has not set its own CaseSensitive follows
        ' its dataset's value, so comparisons, sorting and lookups in it become case-sensitive;
        ' for example, "abc" and "ABC" count as different values.
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Keeps the cached table field valid when a table or relation is removed.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only Remove is acted on; Add and Refresh pass through. Example:
        ' Tables.Remove("T_ShzV272JigyoKazei") raises Remove, InitVars finds no table of that
        ' name, and the field becomes Nothing. Removing a relation also lands here but leaves the
        ' field unchanged, because the table is still found.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Handler type for the four row events declared on the table; the second argument carries the
    ''' typed row and the DataRowAction of the change.
    ''' </summary>
    Public Delegate Sub T_ShzV272JigyoKazeiRowChangeEventHandler(ByVal sender As Object, ByVal e As T_ShzV272JigyoKazeiRowChangeEvent)
    
    Partial Public Class T_ShzV272JigyoKazeiDataTable
        ''' <summary>
        ''' Each column field caches one DataColumn of the table and is returned unchanged by the
        ''' matching ...Column property. The row class reaches its cells through these fields, so
        ''' they must be set before any typed row accessor is used.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' JimushoID and NaibuID come first, then the numbered JigyoKazei columns, and last the
        ''' three columns RowVersion, LastUpdateUserID and LastUpdateTime.
        ''' </summary>
        Private columnNaibuID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Numbered columns take a suffix A, B or C, but not every number has all three. Number 1
        ''' has A, B and C, while 2 has only A, so code that builds column names from a number and a
        ''' letter must allow for combinations that do not exist.
        ''' </summary>
        Private columnJigyoKazei1A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei1B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei1C As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Numbers 2, 4, 5, 6 and 7 have only an A column; there is no 2B or 4C.
        ''' </summary>
        Private columnJigyoKazei2A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei3A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei3B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei3C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei4A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei5A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei6A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei7A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei8A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei8B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei8C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei9A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei9B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei9C As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Number 10 has A and C but no B, as do 16 and 17; numbers 15, 18, 22 and 24 have A and B
        ''' but no C.
        ''' </summary>
        Private columnJigyoKazei10A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei10C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei11A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei11B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei11C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei12A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei12B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei12C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei13A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei13B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei13C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei14A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei14B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei14C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei15A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei15B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei16A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei16C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei17A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei17C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei18A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei18B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei19A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei19B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei19C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei20A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei20B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei20C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei21A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei21B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei21C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei22A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei22B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei23A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei23B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei23C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei24A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei24B As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' From 25 to 30, each number has a JigyoKazeiName column placed before its A, B and C
        ''' columns; no other number has a name column.
        ''' </summary>
        Private columnJigyoKazeiName25 As Global.System.Data.DataColumn
        
        Private columnJigyoKazei25A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei25B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei25C As Global.System.Data.DataColumn
        
        Private columnJigyoKazeiName26 As Global.System.Data.DataColumn
        
        Private columnJigyoKazei26A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei26B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei26C As Global.System.Data.DataColumn
        
        Private columnJigyoKazeiName27 As Global.System.Data.DataColumn
        
        Private columnJigyoKazei27A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei27B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei27C As Global.System.Data.DataColumn
        
        Private columnJigyoKazeiName28 As Global.System.Data.DataColumn
        
        Private columnJigyoKazei28A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei28B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei28C As Global.System.Data.DataColumn
        
        Private columnJigyoKazeiName29 As Global.System.Data.DataColumn
        
        Private columnJigyoKazei29A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei29B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei29C As Global.System.Data.DataColumn
        
        Private columnJigyoKazeiName30 As Global.System.Data.DataColumn
        
        Private columnJigyoKazei30A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei30B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei30C As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' After 30 the name columns stop: 31 and 32 have A, B and C, and 33 has only A.
        ''' </summary>
        Private columnJigyoKazei31A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei31B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei31C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei32A As Global.System.Data.DataColumn
        
        Private columnJigyoKazei32B As Global.System.Data.DataColumn
        
        Private columnJigyoKazei32C As Global.System.Data.DataColumn
        
        Private columnJigyoKazei33A As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The row class exposes RowVersion as a Byte array and LastUpdateTime as a Date, and also
        ''' offers each column in an untyped N-prefixed form.
        ''' </summary>
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Fixes TableName to the literal that the dataset's InitVars looks up. Changing it here
        ''' alone would make that lookup return Nothing and clear the dataset's table field after
        ''' any Remove or Clone.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "T_ShzV272JigyoKazei"
            ' Uses the same BeginInit, InitClass, EndInit bracketing as the dataset, so the
            ' table's schema is set up as one initialization batch.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Builds an empty table that carries over only table-level settings from table; no columns
        ''' or rows are copied here.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' table must belong to a DataSet, because table.DataSet is read without a check and a
            ' standalone table throws NullReferenceException. CaseSensitive is copied only when
            ' the source overrides its dataset's value; otherwise it stays unset and the new table
            ' follows whatever dataset it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through ToString, which gives the culture name, so two
            ' CultureInfo objects for the same culture count as equal. A source table and dataset
            ' both on ja-JP leave Locale unset here, while ja-JP against en-US copies it.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace follows the same rule: it is copied only when the source table's value
            ' differs from its dataset's.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity have no such comparison and are copied in every case.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Like each ...Column property below, this returns the cached DataColumn without looking
        ''' it up. The value is Nothing until the column fields have been populated, and row
        ''' accessors that read .ColumnName through these properties would then throw
        ''' NullReferenceException.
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
        ''' The JigyoKazei...Column properties follow the field layout exactly, so a number and
        ''' suffix pair without a field, such as 2B, has no property either.
        ''' </summary>
        Public ReadOnly Property JigyoKazei1AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei1A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei1BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei1B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei1CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei1C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei2AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei2A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei3AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei3A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei3BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei3B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei3CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei3C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei4AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei4A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei5AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei5A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei6AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei6A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei7AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei7A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei8AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei8A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei8BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei8B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei8CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei8C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei9AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei9A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei9BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei9B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei9CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei9C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei10AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei10A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei10CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei10C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei11AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei11A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei11BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei11B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei11CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei11C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei12AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei12A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei12BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei12B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei12CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei12C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei13AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei13A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei13BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei13B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei13CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei13C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei14AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei14A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei14BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei14B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei14CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei14C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei15AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei15A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei15BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei15B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei16AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei16A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei16CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei16C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei17AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei17A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei17CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei17C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei18AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei18A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei18BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei18B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei19AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei19A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei19BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei19B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei19CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei19C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei20AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei20A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei20BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei20B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei20CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei20C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei21AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei21A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei21BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei21B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei21CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei21C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei22AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei22A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei22BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei22B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei23AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei23A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei23BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei23B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei23CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei23C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei24AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei24A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei24BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei24B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazeiName25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazeiName25
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei25AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei25A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei25BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei25B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei25CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei25C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazeiName26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazeiName26
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei26AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei26A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei26BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei26B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei26CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei26C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazeiName27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazeiName27
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei27AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei27A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei27BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei27B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei27CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei27C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazeiName28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazeiName28
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei28AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei28A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei28BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei28B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei28CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei28C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazeiName29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazeiName29
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei29AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei29A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei29BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei29B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei29CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei29C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazeiName30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazeiName30
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei30AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei30A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei30BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei30B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei30CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei30C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei31AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei31A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei31BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei31B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei31CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei31C
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei32AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei32A
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei32BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei32B
            End Get
        End Property
        
        Public ReadOnly Property JigyoKazei32CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei32C
            End Get
        End Property
        
        ''' <summary>
        ''' Number 33 has only an A column; the row class reads it as a Decimal through
        ''' NullReplace.NDec.
        ''' </summary>
        Public ReadOnly Property JigyoKazei33AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJigyoKazei33A
            End Get
        End Property
        
        ''' <summary>
        ''' The row class reads this column through both NRowVersion and RowVersion.
        ''' </summary>
        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property
        
        ''' <summary>
        ''' Used by NLastUpdateUserID and LastUpdateUserID; the typed getter returns whatever
        ''' NullReplace.NStr makes of the raw cell.
        ''' </summary>
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property
        
        ''' <summary>
        ''' Used by NLastUpdateTime and LastUpdateTime; the typed getter throws
        ''' StrongTypingException when the cell holds DBNull.
        ''' </summary>
        Public ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted that AcceptChanges has not yet
        ''' removed. For example, 5 rows with 1 deleted still give 5 until AcceptChanges runs.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' index is a zero-based position in Rows, valid from 0 to Count - 1; outside that range
        ''' the collection throws IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_ShzV272JigyoKazeiRow
            Get
                ' CType throws InvalidCastException if the stored row is not a
                ' T_ShzV272JigyoKazeiRow. A Deleted row is still returned, and reading its current
                ' values then throws DeletedRowInaccessibleException.
                Return CType(Me.Rows(index),T_ShzV272JigyoKazeiRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events share the row change handler type; subscribers receive the row and
        ''' its DataRowAction in a T_ShzV272JigyoKazeiRowChangeEvent.
        ''' </summary>
        Public Event T_ShzV272JigyoKazeiRowChanging As T_ShzV272JigyoKazeiRowChangeEventHandler
        
        Public Event T_ShzV272JigyoKazeiRowChanged As T_ShzV272JigyoKazeiRowChangeEventHandler
        
        Public Event T_ShzV272JigyoKazeiRowDeleting As T_ShzV272JigyoKazeiRowChangeEventHandler
        
        Public Event T_ShzV272JigyoKazeiRowDeleted As T_ShzV272JigyoKazeiRowChangeEventHandler
        
        ''' <summary>
        ''' Rows.Add attaches a detached row. A row that is already in a table, or that was created
        ''' by another table, raises ArgumentException, so create the row from this table first. The
        ''' row enters state Added, and because constraints are enforced, a violation throws here.
        ''' </summary>
        Public Overloads Sub AddT_ShzV272JigyoKazeiRow(ByVal row As T_ShzV272JigyoKazeiRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Copies the structure only, without rows, as DataTable.Clone does.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds the new table through CreateInstance, which returns this typed
            ' class, so the CType succeeds.
            Dim cln As T_ShzV272JigyoKazeiDataTable = CType(MyBase.Clone,T_ShzV272JigyoKazeiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' DataTable's Clone and Copy get their new table from CreateInstance. Returning the typed
        ''' class here makes those copies T_ShzV272JigyoKazeiDataTable objects instead of plain
        ''' DataTable objects.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_ShzV272JigyoKazeiDataTable()
        End Function
    End Class
    
    Partial Public Class T_ShzV272JigyoKazeiRow
        ''' <summary>
        ''' Decimal view of the JigyoKazei33A cell.
        ''' </summary>
        Public Property JigyoKazei33A() As Decimal
            Get
                ' Reads the cell by name, taking the name from the table's cached column. The raw
                ' value, DBNull included, goes to NullReplace.NDec and its result is returned, so
                ' unlike RowVersion and LastUpdateTime, this getter has no StrongTypingException
                ' path for an empty cell.
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei33AColumn.ColumnName))
            End Get
            Set
                ' The setter stores value without conversion. Use SetJigyoKazei33ANull to empty
                ' the cell, since a Decimal cannot carry DBNull.
                Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei33AColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Untyped access to RowVersion. It returns the cell as an Object with DBNull left in place
        ''' and accepts DBNull.Value on set, so callers can test or clear the value without the
        ''' typed getter's exception.
        ''' </summary>
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed RowVersion; check NRowVersion or IsNull first whenever the cell may hold DBNull.
        ''' </summary>
        Public Property RowVersion() As Byte()
            Get
                Try 
                    ' Casting DBNull to Byte() raises InvalidCastException, which the Catch turns
                    ' into a StrongTypingException.
                    Return CType(Me(Me.tableT_ShzV272JigyoKazei.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    ' The message says that the RowVersion value in T_ShzV272JigyoKazei is DBNull;
                    ' the original exception is kept as InnerException.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Untyped access to LastUpdateUserID; DBNull passes through unchanged on both get and set.
        ''' </summary>
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed String view of LastUpdateUserID with no exception path of its own.
        ''' </summary>
        Public Property LastUpdateUserID() As String
            Get
                ' The raw cell, DBNull included, goes to NullReplace.NStr and its result is
                ' returned; the getter does not cast, so it does not throw on an empty cell.
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzV272JigyoKazei.LastUpdateUserIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Untyped access to LastUpdateTime; DBNull passes through unchanged on both get and set.
        ''' </summary>
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_ShzV272JigyoKazei.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Date view. Like RowVersion, it throws on an empty cell, so test NLastUpdateTime
        ''' first when the cell may hold DBNull.
        ''' </summary>
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT_ShzV272JigyoKazei.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    ' Same wrapping as RowVersion: the InvalidCastException from casting DBNull to
                    ' Date becomes a StrongTypingException, with the original kept as
                    ' InnerException.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzV272JigyoKazei' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT_ShzV272JigyoKazei.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Is...Null methods pass the column object to DataRow.IsNull, which checks the current
        ''' value for DBNull without a name lookup. They return True only for DBNull, not for zero
        ''' or an empty string.
        ''' </summary>
        Public Function IsJigyoKazei1ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272JigyoKazei.JigyoKazei1AColumn)
        End Function
        
        ''' <summary>
        ''' The Set...Null methods store Convert.DBNull, the same object as DBNull.Value, which
        ''' empties the cell. A typed Decimal property such as JigyoKazei33A cannot do this itself.
        ''' </summary>
        Public Sub SetJigyoKazei1ANull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei1AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei1BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272JigyoKazei.JigyoKazei1BColumn)
        End Function
        
        Public Sub SetJigyoKazei1BNull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei1BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Empties JigyoKazei1C; IsNull on JigyoKazei1CColumn then returns True.
        ''' </summary>
        Public Sub SetJigyoKazei1CNull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei1CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei2ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272JigyoKazei.JigyoKazei2AColumn)
        End Function
        
        Public Sub SetJigyoKazei2ANull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei2AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei3ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272JigyoKazei.JigyoKazei3AColumn)
        End Function
        
        Public Sub SetJigyoKazei3ANull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei3AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei3BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272JigyoKazei.JigyoKazei3BColumn)
        End Function
        
        Public Sub SetJigyoKazei3BNull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei3BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei3CNull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei3CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Number 4 has only an A column, so this empties the whole of set 4.
        ''' </summary>
        Public Sub SetJigyoKazei4ANull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei4AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei5ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272JigyoKazei.JigyoKazei5AColumn)
        End Function
        
        Public Sub SetJigyoKazei5ANull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei5AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei6ANull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei6AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei7ANull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei7AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei8ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272JigyoKazei.JigyoKazei8AColumn)
        End Function
        
        Public Sub SetJigyoKazei8ANull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei8AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei8BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272JigyoKazei.JigyoKazei8BColumn)
        End Function
        
        Public Sub SetJigyoKazei8BNull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei8BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei8CNull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei8CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei9ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272JigyoKazei.JigyoKazei9AColumn)
        End Function
        
        Public Sub SetJigyoKazei9ANull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei9AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei9BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272JigyoKazei.JigyoKazei9BColumn)
        End Function
        
        Public Sub SetJigyoKazei9BNull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei9BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei9CNull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei9CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei10ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272JigyoKazei.JigyoKazei10AColumn)
        End Function
        
        Public Sub SetJigyoKazei10ANull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei10AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Number 10 has no B column, so SetJigyoKazei10ANull and this method together empty all of
        ''' set 10.
        ''' </summary>
        Public Sub SetJigyoKazei10CNull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei10CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei11ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272JigyoKazei.JigyoKazei11AColumn)
        End Function
        
        Public Sub SetJigyoKazei11ANull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei11AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei11BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272JigyoKazei.JigyoKazei11BColumn)
        End Function
        
        Public Sub SetJigyoKazei11BNull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei11BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei11CNull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei11CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei12ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272JigyoKazei.JigyoKazei12AColumn)
        End Function
        
        Public Sub SetJigyoKazei12ANull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei12AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei12BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272JigyoKazei.JigyoKazei12BColumn)
        End Function
        
        Public Sub SetJigyoKazei12BNull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei12BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei12CNull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei12CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei13ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272JigyoKazei.JigyoKazei13AColumn)
        End Function
        
        Public Sub SetJigyoKazei13ANull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei13AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei13BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272JigyoKazei.JigyoKazei13BColumn)
        End Function
        
        Public Sub SetJigyoKazei13BNull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei13BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei13CNull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei13CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei14ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272JigyoKazei.JigyoKazei14AColumn)
        End Function
        
        Public Sub SetJigyoKazei14ANull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei14AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei14BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272JigyoKazei.JigyoKazei14BColumn)
        End Function
        
        Public Sub SetJigyoKazei14BNull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei14BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei14CNull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei14CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei15ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272JigyoKazei.JigyoKazei15AColumn)
        End Function
        
        Public Sub SetJigyoKazei15ANull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei15AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Number 15 has no C column, so together with SetJigyoKazei15ANull this empties all of set
        ''' 15.
        ''' </summary>
        Public Sub SetJigyoKazei15BNull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei15BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei16ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272JigyoKazei.JigyoKazei16AColumn)
        End Function
        
        Public Sub SetJigyoKazei16ANull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei16AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Numbers 16 and 17 skip B, so their setters cover only A and C.
        ''' </summary>
        Public Sub SetJigyoKazei16CNull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei16CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei17ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272JigyoKazei.JigyoKazei17AColumn)
        End Function
        
        Public Sub SetJigyoKazei17ANull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei17AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei17CNull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei17CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei18ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272JigyoKazei.JigyoKazei18AColumn)
        End Function
        
        Public Sub SetJigyoKazei18ANull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei18AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei18BNull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei18BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei19ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272JigyoKazei.JigyoKazei19AColumn)
        End Function
        
        Public Sub SetJigyoKazei19ANull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei19AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei19BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272JigyoKazei.JigyoKazei19BColumn)
        End Function
        
        Public Sub SetJigyoKazei19BNull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei19BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei19CNull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei19CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei20ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272JigyoKazei.JigyoKazei20AColumn)
        End Function
        
        Public Sub SetJigyoKazei20ANull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei20AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei20BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272JigyoKazei.JigyoKazei20BColumn)
        End Function
        
        Public Sub SetJigyoKazei20BNull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei20BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei20CNull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei20CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei21ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272JigyoKazei.JigyoKazei21AColumn)
        End Function
        
        Public Sub SetJigyoKazei21ANull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei21AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei21BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272JigyoKazei.JigyoKazei21BColumn)
        End Function
        
        Public Sub SetJigyoKazei21BNull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei21BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei21CNull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei21CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei22ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272JigyoKazei.JigyoKazei22AColumn)
        End Function
        
        Public Sub SetJigyoKazei22ANull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei22AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Number 22 has no C column, so 22B is the last cell of its set.
        ''' </summary>
        Public Sub SetJigyoKazei22BNull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei22BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei23ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272JigyoKazei.JigyoKazei23AColumn)
        End Function
        
        Public Sub SetJigyoKazei23ANull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei23AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei23BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272JigyoKazei.JigyoKazei23BColumn)
        End Function
        
        Public Sub SetJigyoKazei23BNull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei23BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei23CNull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei23CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei24ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272JigyoKazei.JigyoKazei24AColumn)
        End Function
        
        Public Sub SetJigyoKazei24ANull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei24AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Number 24 has no C column; this and SetJigyoKazei24ANull together empty all of set 24.
        ''' </summary>
        Public Sub SetJigyoKazei24BNull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei24BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei25ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272JigyoKazei.JigyoKazei25AColumn)
        End Function
        
        Public Sub SetJigyoKazei25ANull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei25AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei25BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272JigyoKazei.JigyoKazei25BColumn)
        End Function
        
        Public Sub SetJigyoKazei25BNull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei25BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei25CNull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei25CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei26ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272JigyoKazei.JigyoKazei26AColumn)
        End Function
        
        Public Sub SetJigyoKazei26ANull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei26AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei26BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272JigyoKazei.JigyoKazei26BColumn)
        End Function
        
        Public Sub SetJigyoKazei26BNull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei26BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei26CNull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei26CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei27ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272JigyoKazei.JigyoKazei27AColumn)
        End Function
        
        Public Sub SetJigyoKazei27ANull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei27AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei27BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272JigyoKazei.JigyoKazei27BColumn)
        End Function
        
        Public Sub SetJigyoKazei27BNull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei27BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei27CNull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei27CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei28ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272JigyoKazei.JigyoKazei28AColumn)
        End Function
        
        Public Sub SetJigyoKazei28ANull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei28AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei28BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272JigyoKazei.JigyoKazei28BColumn)
        End Function
        
        Public Sub SetJigyoKazei28BNull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei28BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei28CNull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei28CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei29ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272JigyoKazei.JigyoKazei29AColumn)
        End Function
        
        Public Sub SetJigyoKazei29ANull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei29AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei29BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272JigyoKazei.JigyoKazei29BColumn)
        End Function
        
        Public Sub SetJigyoKazei29BNull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei29BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei29CNull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei29CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei30ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272JigyoKazei.JigyoKazei30AColumn)
        End Function
        
        Public Sub SetJigyoKazei30ANull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei30AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei30BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272JigyoKazei.JigyoKazei30BColumn)
        End Function
        
        Public Sub SetJigyoKazei30BNull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei30BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei30CNull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei30CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei31ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272JigyoKazei.JigyoKazei31AColumn)
        End Function
        
        Public Sub SetJigyoKazei31ANull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei31AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsJigyoKazei31BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzV272JigyoKazei.JigyoKazei31BColumn)
        End Function
        
        Public Sub SetJigyoKazei31BNull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei31BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei31CNull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei31CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei32ANull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei32AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei32BNull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei32BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetJigyoKazei32CNull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei32CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Empties the only cell of set 33. A later read through JigyoKazei33A hands DBNull to
        ''' NullReplace.NDec rather than throwing.
        ''' </summary>
        Public Sub SetJigyoKazei33ANull()
            Me(Me.tableT_ShzV272JigyoKazei.JigyoKazei33AColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    ''' <summary>
    ''' EventArgs for the typed row events; it pairs the affected row with the DataRowAction that
    ''' describes the change.
    ''' </summary>
    Public Class T_ShzV272JigyoKazeiRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Assigned only in the constructor and exposed through a read-only property, so it stays
        ''' fixed for the event's lifetime.
        ''' </summary>
        Private eventRow As T_ShzV272JigyoKazeiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both arguments as given, without validation, so Row returns Nothing if Nothing
        ''' was passed.
        ''' </summary>
        Public Sub New(ByVal row As T_ShzV272JigyoKazeiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The same row reference that was passed to the constructor.
        ''' </summary>
        Public ReadOnly Property Row() As T_ShzV272JigyoKazeiRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The DataRowAction of the change, for example Add, Change or Delete.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
