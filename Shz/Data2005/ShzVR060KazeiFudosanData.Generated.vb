Option Strict Off
Option Explicit On

'''<summary>
'''ShzVR060KazeiFudosanData の型付きデータセットのうち、他の部分にないメンバー（型付きデータセット生成の形）。
'''</summary>
Partial Public Class ShzVR060KazeiFudosanData
    ''' <summary>
    ''' Holds the same string that InitClass assigns to DataSetName, so code can identify this data
    ''' set type by the name it carries.
    ''' </summary>
    Public Const TypeDataSetId As String = "ShzVR060KazeiFudosanData"
    
    ''' <summary>
    ''' Cached reference to the one table this data set holds. InitClass fills it during
    ''' construction, and InitVars refreshes it after Clone or after a removal from Tables. It
    ''' becomes Nothing once no table named T_ShzVR060KazeiFudosan is left in Tables.
    ''' </summary>
    Private tableT_ShzVR060KazeiFudosan As T_ShzVR060KazeiFudosanDataTable
    
    ''' <summary>
    ''' Builds the schema between BeginInit and EndInit, so the base DataSet holds back its
    ''' initialization work until the table is in place. It then listens for changes to both the
    ''' table and relation collections, so the cached table field stays in step with Tables.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One handler serves both collections. It reacts only to removals, so the Add that
        ' InitClass has just made needs no guard.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        ' EndInit comes after the handlers are attached and ends the deferred initialization that
        ' BeginInit started.
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns the cached field instead of looking the table up in Tables on each access. It is
    ''' Nothing only after the table has been removed and SchemaChanged has rebound the field.
    ''' </summary>
    Public ReadOnly Property T_ShzVR060KazeiFudosan() As T_ShzVR060KazeiFudosanDataTable
        Get
            Return Me.tableT_ShzVR060KazeiFudosan
        End Get
    End Property
    
    ''' <summary>
    ''' The base DataSet calls this override when it must rebuild the derived schema itself instead
    ''' of reading it from serialized data. It reuses InitClass, so a deserialized instance gets the
    ''' same table and settings as one built by the constructor.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' MyBase.Clone copies the schema, without rows, into a new instance of this same type, so the
    ''' CType succeeds. The clone's cached fields do not point at its own tables until InitVars
    ''' rebinds them.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ShzVR060KazeiFudosanData = CType(MyBase.Clone,ShzVR060KazeiFudosanData)
        cln.InitVars
        ' Copied explicitly so the clone serializes with or without its schema in the same way as
        ' the source.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Shorthand that also rebinds the table's column fields. Clone and SchemaChanged both use this
    ''' form.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Rebinds by name instead of keeping the old object, because after Clone or a schema change
    ''' the instance in Tables can be a different one. With initTable False, only the table field is
    ''' refreshed and the table's column fields are left as they are.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' A lookup in Tables by a name that is not present yields Nothing, and CType of Nothing
        ' stays Nothing, so this line does not throw when the table is missing.
        Me.tableT_ShzVR060KazeiFudosan = CType(MyBase.Tables("T_ShzVR060KazeiFudosan"),T_ShzVR060KazeiFudosanDataTable)
        If (initTable = true) Then
            ' Skips the column rebind when the table is missing; calling InitVars on Nothing would
            ' raise a NullReferenceException.
            If (Not (Me.tableT_ShzVR060KazeiFudosan) Is Nothing) Then
                Me.tableT_ShzVR060KazeiFudosan.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the data set options before it creates and adds the table, so the table added here is
    ''' the one that InitVars later finds by name. EnforceConstraints True makes a constraint
    ''' violation throw at the moment a row changes instead of being deferred.
    ''' </summary>
    Private Sub InitClass()
        ' This name becomes the root element name when the data set is written as XML.
        Me.DataSetName = "ShzVR060KazeiFudosanData"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        ' IncludeSchema makes serialization carry the full schema along with the data, so the
        ' receiving side does not depend on InitializeDerivedDataSet to rebuild it.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each call creates a fresh table, so the constructor and InitializeDerivedDataSet never
        ' share one table object between data sets.
        Me.tableT_ShzVR060KazeiFudosan = New T_ShzVR060KazeiFudosanDataTable()
        MyBase.Tables.Add(Me.tableT_ShzVR060KazeiFudosan)
        ' Set after the table is added. A table that has not set its own CaseSensitive follows the
        ' data set's value, so string comparisons in sorting, filtering and unique constraints on
        ' this table become case-sensitive.
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Handler attached in the constructor to both Tables and Relations. It ignores Add and Refresh
    ''' actions.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Example: if a caller removes the table from Tables, this branch runs InitVars, the
        ' lookup by name finds nothing, and the T_ShzVR060KazeiFudosan property then returns
        ' Nothing instead of the detached table.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Signature shared by the table's four row events. The argument carries the typed row together
    ''' with its DataRowAction.
    ''' </summary>
    Public Delegate Sub T_ShzVR060KazeiFudosanRowChangeEventHandler(ByVal sender As Object, ByVal e As T_ShzVR060KazeiFudosanRowChangeEvent)
    
    Partial Public Class T_ShzVR060KazeiFudosanDataTable
        ''' <summary>
        ''' Cached DataColumn references, one for each name looked up in InitVars. Each stays
        ''' Nothing if the table has no column with that exact name, and the matching Column
        ''' property then returns Nothing as well.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        Private columnFudosanKazei1A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei1B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei1C As Global.System.Data.DataColumn
        
        Private columnFudosanKazei1F As Global.System.Data.DataColumn
        
        Private columnFudosanKazei2A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei2B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei2C As Global.System.Data.DataColumn
        
        Private columnFudosanKazei2F As Global.System.Data.DataColumn
        
        Private columnFudosanKazeiName3 As Global.System.Data.DataColumn
        
        Private columnFudosanKazei3A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei3B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei3C As Global.System.Data.DataColumn
        
        Private columnFudosanKazei3D As Global.System.Data.DataColumn
        
        Private columnFudosanKazei3F As Global.System.Data.DataColumn
        
        Private columnFudosanKazei4A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei4B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei4C As Global.System.Data.DataColumn
        
        Private columnFudosanKazei4D As Global.System.Data.DataColumn
        
        Private columnFudosanKazei4F As Global.System.Data.DataColumn
        
        Private columnFudosanKazei5A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei5B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei5C As Global.System.Data.DataColumn
        
        Private columnFudosanKazei5F As Global.System.Data.DataColumn
        
        Private columnFudosanKazei5G As Global.System.Data.DataColumn
        
        Private columnFudosanKazei6A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei6B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei7A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei7C As Global.System.Data.DataColumn
        
        Private columnFudosanKazei7F As Global.System.Data.DataColumn
        
        Private columnFudosanKazei7G As Global.System.Data.DataColumn
        
        Private columnFudosanKazei8A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei8B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei9A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei9B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei10A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei10B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei10C As Global.System.Data.DataColumn
        
        Private columnFudosanKazei10F As Global.System.Data.DataColumn
        
        Private columnFudosanKazei10G As Global.System.Data.DataColumn
        
        Private columnFudosanKazei11A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei11B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei11C As Global.System.Data.DataColumn
        
        Private columnFudosanKazei11F As Global.System.Data.DataColumn
        
        Private columnFudosanKazei11G As Global.System.Data.DataColumn
        
        Private columnFudosanKazeiName12 As Global.System.Data.DataColumn
        
        Private columnFudosanKazei12A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei12B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei12C As Global.System.Data.DataColumn
        
        Private columnFudosanKazei12D As Global.System.Data.DataColumn
        
        Private columnFudosanKazei12E As Global.System.Data.DataColumn
        
        Private columnFudosanKazei12F As Global.System.Data.DataColumn
        
        Private columnFudosanKazei12G As Global.System.Data.DataColumn
        
        Private columnFudosanKazei13A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei13B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei13C As Global.System.Data.DataColumn
        
        Private columnFudosanKazei13D As Global.System.Data.DataColumn
        
        Private columnFudosanKazei13E As Global.System.Data.DataColumn
        
        Private columnFudosanKazei13F As Global.System.Data.DataColumn
        
        Private columnFudosanKazei13G As Global.System.Data.DataColumn
        
        Private columnFudosanKazei14A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei14B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei14C As Global.System.Data.DataColumn
        
        Private columnFudosanKazei14D As Global.System.Data.DataColumn
        
        Private columnFudosanKazei14E As Global.System.Data.DataColumn
        
        Private columnFudosanKazei14F As Global.System.Data.DataColumn
        
        Private columnFudosanKazei14G As Global.System.Data.DataColumn
        
        Private columnFudosanKazei15A As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' These three fields are bound in InitVars in the same way as the data columns. Nothing in
        ''' this class sets or checks their values.
        ''' </summary>
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets TableName first, because the data set's InitVars finds this table by that exact
        ''' name. The rest of the setup runs between BeginInit and EndInit, so DataTable holds back
        ''' its initialization work until EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "T_ShzVR060KazeiFudosan"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies the name and settings from an untyped table. table.DataSet must not be Nothing,
        ''' because each comparison below reads it.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' The data set's InitVars finds this table only if the copied name equals
            ' T_ShzVR060KazeiFudosan.
            Me.TableName = table.TableName
            ' Each setting is copied only when it differs from the owning data set's value. A
            ' table whose value matches keeps following the data set instead of being pinned to a
            ' fixed value.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names. Example: a data set in ja-JP and a
            ' table in en-US differ, so en-US is copied; two en-US values leave Locale unset here.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, with no comparison against
            ' the data set. MinimumCapacity only presizes row storage, so the copy keeps the same
            ' preallocation as the source.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Each Column property returns the field cached by InitVars. Callers get the same
        ''' DataColumn object that the row methods use for indexing, with no name lookup on every
        ''' access.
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
        
        Public ReadOnly Property FudosanKazei1AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei1A
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei1BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei1B
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei1CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei1C
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei1FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei1F
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei2AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei2A
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei2BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei2B
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei2CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei2C
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei2FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei2F
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazeiName3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazeiName3
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei3AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei3A
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei3BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei3B
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei3CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei3C
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei3DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei3D
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei3FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei3F
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei4AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei4A
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei4BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei4B
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei4CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei4C
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei4DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei4D
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei4FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei4F
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei5AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei5A
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei5BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei5B
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei5CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei5C
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei5FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei5F
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei5GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei5G
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei6AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei6A
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei6BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei6B
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei7AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei7A
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei7CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei7C
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei7FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei7F
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei7GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei7G
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei8AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei8A
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei8BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei8B
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei9AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei9A
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei9BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei9B
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei10AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei10A
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei10BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei10B
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei10CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei10C
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei10FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei10F
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei10GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei10G
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei11AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei11A
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei11BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei11B
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei11CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei11C
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei11FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei11F
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei11GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei11G
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazeiName12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazeiName12
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei12AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei12A
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei12BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei12B
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei12CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei12C
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei12DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei12D
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei12EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei12E
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei12FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei12F
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei12GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei12G
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei13AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei13A
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei13BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei13B
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei13CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei13C
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei13DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei13D
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei13EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei13E
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei13FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei13F
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei13GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei13G
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei14AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei14A
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei14BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei14B
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei14CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei14C
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei14DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei14D
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei14EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei14E
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei14FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei14F
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei14GColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei14G
            End Get
        End Property
        
        Public ReadOnly Property FudosanKazei15AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei15A
            End Get
        End Property
        
        ''' <summary>
        ''' These last three accessors work like the data-column ones. After a Clone they return the
        ''' clone's columns only because Clone calls InitVars.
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
        ''' Counts every entry in Rows. Rows marked Deleted but not yet accepted are still in Rows,
        ''' so they are included.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the untyped row at the given position. An index outside 0 to Count - 1 makes the
        ''' row collection throw, and a row that is not a T_ShzVR060KazeiFudosanRow makes the CType
        ''' throw InvalidCastException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_ShzVR060KazeiFudosanRow
            Get
                Return CType(Me.Rows(index),T_ShzVR060KazeiFudosanRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Handlers receive a T_ShzVR060KazeiFudosanRowChangeEvent, so they get the row already
        ''' typed and need no cast from DataRow.
        ''' </summary>
        Public Event T_ShzVR060KazeiFudosanRowChanging As T_ShzVR060KazeiFudosanRowChangeEventHandler
        
        Public Event T_ShzVR060KazeiFudosanRowChanged As T_ShzVR060KazeiFudosanRowChangeEventHandler
        
        Public Event T_ShzVR060KazeiFudosanRowDeleting As T_ShzVR060KazeiFudosanRowChangeEventHandler
        
        Public Event T_ShzVR060KazeiFudosanRowDeleted As T_ShzVR060KazeiFudosanRowChangeEventHandler
        
        ''' <summary>
        ''' The row must be detached. DataRowCollection.Add throws ArgumentException for a row that
        ''' already belongs to a table. While the data set enforces constraints, a row that breaks a
        ''' constraint also throws here instead of being added.
        ''' </summary>
        Public Overloads Sub AddT_ShzVR060KazeiFudosanRow(ByVal row As T_ShzVR060KazeiFudosanRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Same pattern as the data set's Clone. The base Clone produces an empty copy of this type
        ''' through CreateInstance, and InitVars binds the copy's column fields by name to the
        ''' copy's own columns. Without that step the copy's Column properties would not return its
        ''' own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T_ShzVR060KazeiFudosanDataTable = CType(MyBase.Clone,T_ShzVR060KazeiFudosanDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' DataTable calls this when it needs a fresh instance, for example during Clone. The copy
        ''' is therefore this typed class, and the CType in Clone succeeds.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_ShzVR060KazeiFudosanDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds every cached column field by name. Columns returns Nothing for a missing name
        ''' instead of throwing, so a renamed or removed column leaves its field Nothing; the
        ''' failure appears only later, in a row method that uses that field.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnFudosanKazei1A = MyBase.Columns("FudosanKazei1A")
            Me.columnFudosanKazei1B = MyBase.Columns("FudosanKazei1B")
            Me.columnFudosanKazei1C = MyBase.Columns("FudosanKazei1C")
            Me.columnFudosanKazei1F = MyBase.Columns("FudosanKazei1F")
            Me.columnFudosanKazei2A = MyBase.Columns("FudosanKazei2A")
            Me.columnFudosanKazei2B = MyBase.Columns("FudosanKazei2B")
            Me.columnFudosanKazei2C = MyBase.Columns("FudosanKazei2C")
            Me.columnFudosanKazei2F = MyBase.Columns("FudosanKazei2F")
            Me.columnFudosanKazeiName3 = MyBase.Columns("FudosanKazeiName3")
            Me.columnFudosanKazei3A = MyBase.Columns("FudosanKazei3A")
            Me.columnFudosanKazei3B = MyBase.Columns("FudosanKazei3B")
            Me.columnFudosanKazei3C = MyBase.Columns("FudosanKazei3C")
            Me.columnFudosanKazei3D = MyBase.Columns("FudosanKazei3D")
            Me.columnFudosanKazei3F = MyBase.Columns("FudosanKazei3F")
            Me.columnFudosanKazei4A = MyBase.Columns("FudosanKazei4A")
            Me.columnFudosanKazei4B = MyBase.Columns("FudosanKazei4B")
            Me.columnFudosanKazei4C = MyBase.Columns("FudosanKazei4C")
            Me.columnFudosanKazei4D = MyBase.Columns("FudosanKazei4D")
            Me.columnFudosanKazei4F = MyBase.Columns("FudosanKazei4F")
            Me.columnFudosanKazei5A = MyBase.Columns("FudosanKazei5A")
            Me.columnFudosanKazei5B = MyBase.Columns("FudosanKazei5B")
            Me.columnFudosanKazei5C = MyBase.Columns("FudosanKazei5C")
            Me.columnFudosanKazei5F = MyBase.Columns("FudosanKazei5F")
            Me.columnFudosanKazei5G = MyBase.Columns("FudosanKazei5G")
            Me.columnFudosanKazei6A = MyBase.Columns("FudosanKazei6A")
            Me.columnFudosanKazei6B = MyBase.Columns("FudosanKazei6B")
            Me.columnFudosanKazei7A = MyBase.Columns("FudosanKazei7A")
            Me.columnFudosanKazei7C = MyBase.Columns("FudosanKazei7C")
            Me.columnFudosanKazei7F = MyBase.Columns("FudosanKazei7F")
            Me.columnFudosanKazei7G = MyBase.Columns("FudosanKazei7G")
            Me.columnFudosanKazei8A = MyBase.Columns("FudosanKazei8A")
            Me.columnFudosanKazei8B = MyBase.Columns("FudosanKazei8B")
            Me.columnFudosanKazei9A = MyBase.Columns("FudosanKazei9A")
            Me.columnFudosanKazei9B = MyBase.Columns("FudosanKazei9B")
            Me.columnFudosanKazei10A = MyBase.Columns("FudosanKazei10A")
            Me.columnFudosanKazei10B = MyBase.Columns("FudosanKazei10B")
            Me.columnFudosanKazei10C = MyBase.Columns("FudosanKazei10C")
            Me.columnFudosanKazei10F = MyBase.Columns("FudosanKazei10F")
            Me.columnFudosanKazei10G = MyBase.Columns("FudosanKazei10G")
            Me.columnFudosanKazei11A = MyBase.Columns("FudosanKazei11A")
            Me.columnFudosanKazei11B = MyBase.Columns("FudosanKazei11B")
            Me.columnFudosanKazei11C = MyBase.Columns("FudosanKazei11C")
            Me.columnFudosanKazei11F = MyBase.Columns("FudosanKazei11F")
            Me.columnFudosanKazei11G = MyBase.Columns("FudosanKazei11G")
            Me.columnFudosanKazeiName12 = MyBase.Columns("FudosanKazeiName12")
            Me.columnFudosanKazei12A = MyBase.Columns("FudosanKazei12A")
            Me.columnFudosanKazei12B = MyBase.Columns("FudosanKazei12B")
            Me.columnFudosanKazei12C = MyBase.Columns("FudosanKazei12C")
            Me.columnFudosanKazei12D = MyBase.Columns("FudosanKazei12D")
            Me.columnFudosanKazei12E = MyBase.Columns("FudosanKazei12E")
            Me.columnFudosanKazei12F = MyBase.Columns("FudosanKazei12F")
            Me.columnFudosanKazei12G = MyBase.Columns("FudosanKazei12G")
            Me.columnFudosanKazei13A = MyBase.Columns("FudosanKazei13A")
            Me.columnFudosanKazei13B = MyBase.Columns("FudosanKazei13B")
            Me.columnFudosanKazei13C = MyBase.Columns("FudosanKazei13C")
            Me.columnFudosanKazei13D = MyBase.Columns("FudosanKazei13D")
            Me.columnFudosanKazei13E = MyBase.Columns("FudosanKazei13E")
            Me.columnFudosanKazei13F = MyBase.Columns("FudosanKazei13F")
            Me.columnFudosanKazei13G = MyBase.Columns("FudosanKazei13G")
            Me.columnFudosanKazei14A = MyBase.Columns("FudosanKazei14A")
            Me.columnFudosanKazei14B = MyBase.Columns("FudosanKazei14B")
            Me.columnFudosanKazei14C = MyBase.Columns("FudosanKazei14C")
            Me.columnFudosanKazei14D = MyBase.Columns("FudosanKazei14D")
            Me.columnFudosanKazei14E = MyBase.Columns("FudosanKazei14E")
            Me.columnFudosanKazei14F = MyBase.Columns("FudosanKazei14F")
            Me.columnFudosanKazei14G = MyBase.Columns("FudosanKazei14G")
            Me.columnFudosanKazei15A = MyBase.Columns("FudosanKazei15A")
            ' This list and the field declarations must stay in step, because a field left out
            ' here keeps no reference to the current table's column after Clone.
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
    End Class
    
    Partial Public Class T_ShzVR060KazeiFudosanRow
        ''' <summary>
        ''' Each Is…Null method asks DataRow.IsNull about the current value of one column, reaching
        ''' the column through the row's tableT_ShzVR060KazeiFudosan reference. It returns True when
        ''' the stored value is DBNull.
        ''' </summary>
        Public Function IsFudosanKazei1ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei1AColumn)
        End Function
        
        ''' <summary>
        ''' Each Set…Null method stores DBNull.Value through the row indexer. That is a normal
        ''' DataRow edit: it raises the table's column and row change events, and for a column that
        ''' disallows nulls it throws instead of storing.
        ''' </summary>
        Public Sub SetFudosanKazei1ANull()
            Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei1AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFudosanKazei1BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei1BColumn)
        End Function
        
        Public Sub SetFudosanKazei1BNull()
            Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei1BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Writing a value through the indexer marks an Unchanged row as Modified, so clearing a
        ''' column to DBNull counts as a change when the row's state is later examined.
        ''' </summary>
        Public Sub SetFudosanKazei1CNull()
            Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei1CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFudosanKazei2ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei2AColumn)
        End Function
        
        Public Sub SetFudosanKazei2ANull()
            Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei2AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFudosanKazei2BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei2BColumn)
        End Function
        
        Public Sub SetFudosanKazei2BNull()
            Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei2BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei2CNull()
            Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei2CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFudosanKazei3ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei3AColumn)
        End Function
        
        Public Sub SetFudosanKazei3ANull()
            Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei3AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFudosanKazei3BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei3BColumn)
        End Function
        
        Public Sub SetFudosanKazei3BNull()
            Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei3BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei3CNull()
            Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei3CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei3DNull()
            Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei3DColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei4ANull()
            Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei4AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei4BNull()
            Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei4BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei4CNull()
            Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei4CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei4DNull()
            Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei4DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Example: after SetFudosanKazei5ANull, IsFudosanKazei5ANull returns True until another
        ''' value is written to that column. For a Modified row, RejectChanges restores the value
        ''' the column had before.
        ''' </summary>
        Public Function IsFudosanKazei5ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei5AColumn)
        End Function
        
        Public Sub SetFudosanKazei5ANull()
            Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei5AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFudosanKazei5BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei5BColumn)
        End Function
        
        Public Sub SetFudosanKazei5BNull()
            Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei5BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei5CNull()
            Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei5CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFudosanKazei6ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei6AColumn)
        End Function
        
        Public Sub SetFudosanKazei6ANull()
            Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei6AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei6BNull()
            Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei6BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFudosanKazei7ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei7AColumn)
        End Function
        
        Public Sub SetFudosanKazei7ANull()
            Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei7AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei7CNull()
            Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei7CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFudosanKazei8ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei8AColumn)
        End Function
        
        Public Sub SetFudosanKazei8ANull()
            Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei8AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei8BNull()
            Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei8BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFudosanKazei9ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei9AColumn)
        End Function
        
        Public Sub SetFudosanKazei9ANull()
            Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei9AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei9BNull()
            Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei9BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFudosanKazei10ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei10AColumn)
        End Function
        
        Public Sub SetFudosanKazei10ANull()
            Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei10AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFudosanKazei10BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei10BColumn)
        End Function
        
        Public Sub SetFudosanKazei10BNull()
            Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei10BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei10CNull()
            Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei10CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFudosanKazei11ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei11AColumn)
        End Function
        
        Public Sub SetFudosanKazei11ANull()
            Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei11AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFudosanKazei11BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei11BColumn)
        End Function
        
        Public Sub SetFudosanKazei11BNull()
            Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei11BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei11CNull()
            Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei11CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFudosanKazei12ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei12AColumn)
        End Function
        
        Public Sub SetFudosanKazei12ANull()
            Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei12AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFudosanKazei12BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei12BColumn)
        End Function
        
        Public Sub SetFudosanKazei12BNull()
            Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei12BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei12CNull()
            Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei12CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei12DNull()
            Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei12DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check the Is…Null result before casting a column value in Visual Basic, because CType of
        ''' DBNull.Value to a numeric type throws InvalidCastException.
        ''' </summary>
        Public Function IsFudosanKazei13ANull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei13AColumn)
        End Function
        
        Public Sub SetFudosanKazei13ANull()
            Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei13AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsFudosanKazei13BNull() As Boolean
            Return Me.IsNull(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei13BColumn)
        End Function
        
        Public Sub SetFudosanKazei13BNull()
            Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei13BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei13CNull()
            Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei13CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei13DNull()
            Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei13DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Inside a BeginEdit block, these writes stay proposed until EndEdit, and CancelEdit
        ''' discards them along with the row's other proposed values.
        ''' </summary>
        Public Sub SetFudosanKazei14ANull()
            Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei14AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei14BNull()
            Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei14BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei14CNull()
            Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei14CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei14DNull()
            Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei14DColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFudosanKazei14ENull()
            Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei14EColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Like the other Set…Null methods, this one changes only its own column and leaves the
        ''' rest of the row as it was.
        ''' </summary>
        Public Sub SetFudosanKazei15ANull()
            Me(Me.tableT_ShzVR060KazeiFudosan.FudosanKazei15AColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    ''' <summary>
    ''' Event argument passed to the table's row events. It keeps the row and action given at
    ''' construction and exposes them read-only, so a handler cannot replace them.
    ''' </summary>
    Public Class T_ShzVR060KazeiFudosanRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As T_ShzVR060KazeiFudosanRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both values as given, without checks. A Nothing row stays Nothing and is what Row
        ''' returns.
        ''' </summary>
        Public Sub New(ByVal row As T_ShzVR060KazeiFudosanRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' This is the same row object the table holds, so any value a handler writes through it
        ''' changes the table's data.
        ''' </summary>
        Public ReadOnly Property Row() As T_ShzVR060KazeiFudosanRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The DataRowAction tells a handler what happened to the row, for example Add, Change,
        ''' Delete or Commit.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
