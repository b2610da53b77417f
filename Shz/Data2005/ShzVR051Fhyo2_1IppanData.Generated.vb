Option Strict Off
Option Explicit On

'''<summary>
'''ShzVR051Fhyo2_1IppanData の型付きデータセットのうち、他の部分にないメンバー（型付きデータセット生成の形）。
'''</summary>
Partial Public Class ShzVR051Fhyo2_1IppanData
    ''' <summary>
    ''' Holds the same text that InitClass assigns to DataSetName, so the two values must be changed
    ''' together if either is renamed.
    ''' </summary>
    Public Const TypeDataSetId As String = "ShzVR051Fhyo2_1IppanData"
    
    ''' <summary>
    ''' The dataset's single typed table. InitClass creates it, and InitVars later re-reads it by
    ''' name from Tables. The T_ShzVR051Fhyo2_1Ippan property returns this field as it stands, so
    ''' after the table is removed from Tables the field, and therefore the property, holds Nothing.
    ''' </summary>
    Private tableT_ShzVR051Fhyo2_1Ippan As T_ShzVR051Fhyo2_1IppanDataTable
    
    ''' <summary>
    ''' Builds the schema inside a BeginInit/EndInit pair, then hooks SchemaChanged to both schema
    ''' collections. The handler is attached only after InitClass has added the table, so that first
    ''' addition never reaches SchemaChanged.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' BeginInit must come before InitClass and EndInit after it, so the table addition and the
        ' dataset settings are applied as one initialization step.
        Me.BeginInit
        Me.InitClass
        ' One delegate instance serves both collections, so removing either a table or a relation
        ' runs the same rebinding logic. Add and Refresh actions reach the handler too, but it
        ' ignores them.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        ' EndInit closes the initialization opened before InitClass; until this runs, the dataset
        ' is still inside its initialization bracket.
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Typed shortcut to the table. It returns the cached field instead of looking up Tables by
    ''' name, so it is only correct while InitVars keeps that field in step with the collection, as
    ''' Clone and SchemaChanged do.
    ''' </summary>
    Public ReadOnly Property T_ShzVR051Fhyo2_1Ippan() As T_ShzVR051Fhyo2_1IppanDataTable
        Get
            Return Me.tableT_ShzVR051Fhyo2_1Ippan
        End Get
    End Property
    
    ''' <summary>
    ''' Override of the DataSet hook that rebuilds a derived dataset's schema. It repeats the
    ''' constructor's InitClass between BeginInit and EndInit, but unlike the constructor it
    ''' attaches no SchemaChanged handlers.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns a schema copy typed as this class. The base Clone supplies the new instance and its
    ''' tables. InitVars on the copy then points the copy's typed field at the table in the copy's
    ''' own Tables collection, so its T_ShzVR051Fhyo2_1Ippan property returns its own table.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' CType fails with InvalidCastException if the base Clone yields an instance of another
        ' type; the cast is what lets the next lines reach the Friend InitVars.
        Dim cln As ShzVR051Fhyo2_1IppanData = CType(MyBase.Clone,ShzVR051Fhyo2_1IppanData)
        ' The parameterless overload is used, so the table's own InitVars also runs on the copy.
        cln.InitVars
        ' The schema serialization mode is copied explicitly, so the copy serializes its schema
        ' the same way as the source: IncludeSchema unless a caller changed it after construction.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Convenience overload that rebinds the dataset's field and also asks the table to rebind its
    ''' members. Clone and SchemaChanged both call it.
    ''' </summary>
    Friend Overloads Sub InitVars()
        ' Passing True means the table-level InitVars runs whenever a table is found.
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Rebinds the typed field by looking up the table's fixed name in Tables. Pass False to
    ''' refresh only the dataset's field and leave the table untouched.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The DataTableCollection indexer returns Nothing for an unknown name, so after a removal
        ' the field becomes Nothing instead of keeping a detached table. If a table with this name
        ' exists but is not of the typed class, CType throws InvalidCastException. The name must
        ' match the one the table's constructor assigns.
        Me.tableT_ShzVR051Fhyo2_1Ippan = CType(MyBase.Tables("T_ShzVR051Fhyo2_1Ippan"),T_ShzVR051Fhyo2_1IppanDataTable)
        If (initTable = true) Then
            ' Guards the table-level call, which would otherwise fail with a null reference right
            ' after the table has been removed.
            If (Not (Me.tableT_ShzVR051Fhyo2_1Ippan) Is Nothing) Then
                Me.tableT_ShzVR051Fhyo2_1Ippan.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the dataset-level schema settings, then creates the one typed table and adds it. The
    ''' constructor and InitializeDerivedDataSet both call it, each inside its own BeginInit/EndInit
    ''' bracket.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ShzVR051Fhyo2_1IppanData"
        ' An empty Prefix means the dataset's XML is written without a namespace prefix.
        Me.Prefix = ""
        ' With EnforceConstraints True, any constraints the table declares are checked as rows are
        ' added or edited, and a violation raises an exception at that moment instead of later.
        Me.EnforceConstraints = true
        ' IncludeSchema makes the serialized form carry the full schema alongside the data, so a
        ' reader can rebuild the table layout from it.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The table's parameterless constructor gives it the fixed name that InitVars later uses
        ' for its lookup.
        Me.tableT_ShzVR051Fhyo2_1Ippan = New T_ShzVR051Fhyo2_1IppanDataTable()
        ' The table is added before CaseSensitive is set, so the value set next also reaches this
        ' table if the table has not set its own.
        MyBase.Tables.Add(Me.tableT_ShzVR051Fhyo2_1Ippan)
        ' String comparisons, sorting and lookups in tables that do not set their own
        ' CaseSensitive follow this value. For example, "abc" and "ABC" count as different keys.
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Reacts only to CollectionChangeAction.Remove on Tables or Relations. For example,
    ''' Tables.Remove("T_ShzVR051Fhyo2_1Ippan") runs InitVars, the lookup finds no table, the field
    ''' becomes Nothing, and the typed property then returns Nothing.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            ' A relation removal also triggers this call. The table is still present in that case,
            ' so the field is simply re-read and the table's InitVars runs again.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Signature for row-change handlers that receive the typed event arguments defined below, so a
    ''' handler gets the typed row without casting.
    ''' </summary>
    Public Delegate Sub T_ShzVR051Fhyo2_1IppanRowChangeEventHandler(ByVal sender As Object, ByVal e As T_ShzVR051Fhyo2_1IppanRowChangeEvent)
    
    Partial Public Class T_ShzVR051Fhyo2_1IppanDataTable
        ''' <summary>
        ''' The column fields follow. Each Column property below returns one of them unchanged.
        ''' JimushoID and NaibuID come first, ahead of the numbered amount columns.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        
        Private columnNaibuID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Item 1 has the full six-column shape: X, D, E and F, plus a Kbn companion for each of D
        ''' and E. Items 9 to 12, 26 and 27 share this shape.
        ''' </summary>
        Private columnFhyo2_1Kingaku1X As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku1D As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku1DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku1E As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku1EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku1F As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Items 2 through 7 each have only an F column, with no X, D, E or Kbn companions.
        ''' </summary>
        Private columnFhyo2_1Kingaku2F As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku3F As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku4F As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku5F As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku6F As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku7F As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The rate column and its Kbn companion sit between item 7 and item 9 in declaration
        ''' order.
        ''' </summary>
        Private columnKazeiUriageRate As Global.System.Data.DataColumn
        
        Private columnKazeiUriageRateKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Items 9 through 12 repeat item 1's shape, with both D and E paired with a Kbn column.
        ''' </summary>
        Private columnFhyo2_1Kingaku9X As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku9D As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku9DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku9E As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku9EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku9F As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku10X As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku10D As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku10DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku10E As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku10EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku10F As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku11X As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku11D As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku11DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku11E As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku11EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku11F As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku12X As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku12D As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku12DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku12E As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku12EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku12F As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Item 13 has only X, E and F, with no D column and no Kbn companion.
        ''' </summary>
        Private columnFhyo2_1Kingaku13X As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku13E As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku13F As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Item 14 has X, E and F, plus a Kbn companion for E only.
        ''' </summary>
        Private columnFhyo2_1Kingaku14X As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku14E As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku14EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku14F As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Items 15 through 25 each have four columns, X, D, E and F, with no Kbn companions. Item
        ''' 28 has the same shape.
        ''' </summary>
        Private columnFhyo2_1Kingaku15X As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku15D As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku15E As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku15F As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku16X As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku16D As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku16E As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku16F As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku17X As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku17D As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku17E As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku17F As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku18X As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku18D As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku18E As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku18F As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku19X As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku19D As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku19E As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku19F As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku20X As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku20D As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku20E As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku20F As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku21X As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku21D As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku21E As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku21F As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku22X As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku22D As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku22E As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku22F As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku23X As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku23D As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku23E As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku23F As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku24X As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku24D As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku24E As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku24F As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku25X As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku25D As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku25E As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku25F As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Items 26 and 27 return to the six-column shape, with Kbn companions for both D and E.
        ''' </summary>
        Private columnFhyo2_1Kingaku26X As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku26D As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku26DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku26E As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku26EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku26F As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku27X As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku27D As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku27DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku27E As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku27EKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku27F As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Item 28 ends the numbered run with the four-column shape and no Kbn companions.
        ''' </summary>
        Private columnFhyo2_1Kingaku28X As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku28D As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku28E As Global.System.Data.DataColumn
        
        Private columnFhyo2_1Kingaku28F As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The remaining fields come after the numbered items: MenzeiUriage, then RowVersion,
        ''' LastUpdateUserID and LastUpdateTime.
        ''' </summary>
        Private columnFhyo2_1MenzeiUriage As Global.System.Data.DataColumn
        
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates an empty typed table under the fixed name that the dataset's InitVars looks up.
        ''' If this name is changed without changing the lookup, Clone and SchemaChanged leave the
        ''' typed field Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' The name is set before BeginInit, so InitClass already runs on a table carrying its
            ' final name.
            Me.TableName = "T_ShzVR051Fhyo2_1Ippan"
            Me.BeginInit
            ' InitClass runs between BeginInit and EndInit, the same bracket pattern the dataset
            ' uses.
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Builds a table from another table's settings. It copies the name and table-level
        ''' properties only; no columns and no rows are taken from the source.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' The source table must belong to a DataSet, because its CaseSensitive, Locale and
            ' Namespace are compared with that DataSet's. Each of these three is copied only when
            ' the source overrides its dataset's value; when the values match, this table is left
            ' to inherit them from whichever dataset it later joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name string. For example, two CultureInfo
            ' objects for "en-US" count as equal, so nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, whether or not they differ
            ' from the source dataset's settings.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Each Column accessor returns its stored DataColumn field as is, so a caller sees exactly
        ''' what the field holds at that moment. Using the column object lets code index rows
        ''' without column name strings.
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
        ''' Accessors for item 1's six columns, in the same order as their fields.
        ''' </summary>
        Public ReadOnly Property Fhyo2_1Kingaku1XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku1X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku1DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku1D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku1DKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku1DKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku1EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku1E
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku1EKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku1EKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku1FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku1F
            End Get
        End Property
        
        ''' <summary>
        ''' Accessors for the F-only items 2 through 7.
        ''' </summary>
        Public ReadOnly Property Fhyo2_1Kingaku2FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku2F
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku3FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku3F
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku4FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku4F
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku5FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku5F
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku6FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku6F
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku7FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku7F
            End Get
        End Property
        
        ''' <summary>
        ''' Accessors for the rate column and its Kbn companion.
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
        
        ''' <summary>
        ''' Accessors for items 9 through 12, each with X, D, DKbn, E, EKbn and F.
        ''' </summary>
        Public ReadOnly Property Fhyo2_1Kingaku9XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku9X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku9DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku9D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku9DKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku9DKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku9EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku9E
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku9EKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku9EKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku9FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku9F
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku10XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku10X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku10DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku10D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku10DKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku10DKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku10EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku10E
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku10EKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku10EKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku10FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku10F
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku11XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku11X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku11DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku11D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku11DKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku11DKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku11EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku11E
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku11EKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku11EKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku11FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku11F
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku12XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku12X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku12DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku12D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku12DKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku12DKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku12EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku12E
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku12EKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku12EKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku12FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku12F
            End Get
        End Property
        
        ''' <summary>
        ''' Item 13's accessors cover only X, E and F, matching its three fields.
        ''' </summary>
        Public ReadOnly Property Fhyo2_1Kingaku13XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku13X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku13EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku13E
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku13FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku13F
            End Get
        End Property
        
        ''' <summary>
        ''' Item 14's accessors include EKbn but no D column.
        ''' </summary>
        Public ReadOnly Property Fhyo2_1Kingaku14XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku14X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku14EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku14E
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku14EKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku14EKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku14FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku14F
            End Get
        End Property
        
        ''' <summary>
        ''' Accessors for items 15 through 25, four per item: X, D, E and F.
        ''' </summary>
        Public ReadOnly Property Fhyo2_1Kingaku15XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku15X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku15DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku15D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku15EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku15E
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku15FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku15F
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku16XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku16X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku16DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku16D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku16EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku16E
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku16FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku16F
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku17XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku17X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku17DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku17D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku17EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku17E
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku17FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku17F
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku18XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku18X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku18DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku18D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku18EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku18E
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku18FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku18F
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku19XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku19X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku19DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku19D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku19EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku19E
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku19FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku19F
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku20XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku20X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku20DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku20D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku20EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku20E
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku20FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku20F
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku21XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku21X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku21DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku21D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku21EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku21E
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku21FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku21F
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku22XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku22X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku22DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku22D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku22EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku22E
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku22FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku22F
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku23XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku23X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku23DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku23D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku23EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku23E
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku23FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku23F
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku24XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku24X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku24DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku24D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku24EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku24E
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku24FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku24F
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku25XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku25X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku25DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku25D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku25EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku25E
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku25FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku25F
            End Get
        End Property
        
        ''' <summary>
        ''' Accessors for items 26 and 27, six per item with both Kbn companions.
        ''' </summary>
        Public ReadOnly Property Fhyo2_1Kingaku26XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku26X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku26DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku26D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku26DKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku26DKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku26EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku26E
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku26EKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku26EKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku26FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku26F
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku27XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku27X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku27DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku27D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku27DKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku27DKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku27EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku27E
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku27EKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku27EKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku27FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku27F
            End Get
        End Property
        
        ''' <summary>
        ''' Accessors for item 28's four columns.
        ''' </summary>
        Public ReadOnly Property Fhyo2_1Kingaku28XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku28X
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku28DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku28D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku28EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku28E
            End Get
        End Property
        
        Public ReadOnly Property Fhyo2_1Kingaku28FColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1Kingaku28F
            End Get
        End Property
        
        ''' <summary>
        ''' Accessor for the MenzeiUriage column, which has no Kbn companion.
        ''' </summary>
        Public ReadOnly Property Fhyo2_1MenzeiUriageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo2_1MenzeiUriage
            End Get
        End Property
        
        ''' <summary>
        ''' Accessors for the three columns that follow the numbered items.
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
        ''' Counts every entry in Rows, including rows marked Deleted until AcceptChanges drops
        ''' them. For example, with 3 accepted rows of which 1 is then deleted, Count stays 3 until
        ''' AcceptChanges and then reads 2.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default property, so table(i) yields the typed row. The index is zero-based and valid
        ''' from 0 to Count - 1; any other value raises IndexOutOfRangeException from the row
        ''' collection. Rows in the Deleted state are returned too.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_ShzVR051Fhyo2_1IppanRow
            Get
                ' CType throws InvalidCastException if the stored row is not a
                ' T_ShzVR051Fhyo2_1IppanRow.
                Return CType(Me.Rows(index),T_ShzVR051Fhyo2_1IppanRow)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event arguments that pair a typed row with the DataRowAction that caused the change. Both
    ''' values are fixed in the constructor and exposed read-only, so handlers cannot swap them.
    ''' </summary>
    Public Class T_ShzVR051Fhyo2_1IppanRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As T_ShzVR051Fhyo2_1IppanRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both arguments as given, with no check for Nothing; a Nothing row passed here is
        ''' what Row later returns.
        ''' </summary>
        Public Sub New(ByVal row As T_ShzVR051Fhyo2_1IppanRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the same row object the constructor received, so edits made through it change
        ''' that row in its table.
        ''' </summary>
        Public ReadOnly Property Row() As T_ShzVR051Fhyo2_1IppanRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The action lets a handler branch on how the row changed, for example DataRowAction.Add,
        ''' Change or Delete.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
