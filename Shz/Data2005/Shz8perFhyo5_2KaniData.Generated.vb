Option Strict Off
Option Explicit On

'''<summary>
'''Shz8perFhyo5_2KaniData の型付きデータセットのうち、他の部分にないメンバー（型付きデータセット生成の形）。
'''</summary>
Partial Public Class Shz8perFhyo5_2KaniData
    ''' <summary>
    ''' Holds the same text that InitClass assigns to DataSetName, but the two are separate
    ''' literals. Renaming the dataset in one place does not update the other, so code that matches
    ''' datasets by this id and code that reads DataSetName would then disagree.
    ''' </summary>
    Public Const TypeDataSetId As String = "Shz8perFhyo5_2KaniData"
    
    ''' <summary>
    ''' Typed shortcut to the single table this dataset owns. InitClass sets it when the table is
    ''' created, and InitVars resets it by looking the table up by name. After that table is removed
    ''' from Tables, SchemaChanged runs InitVars, the lookup finds nothing and the field becomes
    ''' Nothing, so readers must not assume it is always set.
    ''' </summary>
    Private tableT_Shz8perFhyo5_2Kani As T_Shz8perFhyo5_2KaniDataTable
    
    Public Sub New()
        ' The base constructor must run first so that the Tables and Relations collections exist
        ' before InitClass adds the table to them.
        MyBase.New
        ' BeginInit and EndInit mark the dataset as initializing while InitClass builds the
        ' schema. EndInit must follow InitClass; otherwise the dataset is left marked as
        ' initializing.
        Me.BeginInit
        Me.InitClass
        ' One delegate instance is shared by both collections, so a removal in Tables or in
        ' Relations reaches the same SchemaChanged method. It is attached only after InitClass, so
        ' the Add done during construction is never seen; SchemaChanged would ignore an Add
        ' anyway.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        ' Closes the BeginInit above. By now the table exists, the cached field points to it and
        ' both handlers are attached.
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns the cached field rather than searching Tables on each call, so reads are cheap. It
    ''' returns Nothing if the table has been removed, and it stays current only because
    ''' SchemaChanged and Clone call InitVars.
    ''' </summary>
    Public ReadOnly Property T_Shz8perFhyo5_2Kani() As T_Shz8perFhyo5_2KaniDataTable
        Get
            Return Me.tableT_Shz8perFhyo5_2Kani
        End Get
    End Property
    
    ''' <summary>
    ''' Override of the DataSet hook that lets a derived dataset build its own schema. It runs the
    ''' same BeginInit, InitClass, EndInit sequence as the constructor but attaches no collection
    ''' handlers. On this path, removing a table does not refresh the cached field unless handlers
    ''' are attached elsewhere.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' MyBase.Clone copies the schema into a new instance of this type, with no rows. Its
        ' cached table field cannot be trusted to point at the table that now sits in the clone's
        ' Tables collection, which is why InitVars is called on the clone straight afterwards.
        Dim cln As Shz8perFhyo5_2KaniData = CType(MyBase.Clone,Shz8perFhyo5_2KaniData)
        ' Re-reads the table from the clone's own Tables collection by name and lets the table
        ' refresh its own column references. Without this, the clone's T_Shz8perFhyo5_2Kani
        ' property could return a table that is not in the clone, or Nothing.
        cln.InitVars
        ' Copied explicitly so that the clone serializes its schema the same way as the source.
        ' With IncludeSchema from InitClass, the schema travels with the data.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Convenience overload that refreshes both the dataset's table reference and the table's
    ''' column references. Clone and SchemaChanged both use it.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Re-binds the cached table field from the live Tables collection. When initTable is True, it
    ''' also asks the table to refresh its own column fields, so every typed reference again matches
    ''' the real schema objects.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The lookup is by the fixed name "T_Shz8perFhyo5_2Kani", the same name the table
        ' constructor sets. If no table has that name, Tables returns Nothing and CType leaves the
        ' field Nothing. If a plain DataTable has that name, the CType cast to the typed table
        ' class throws InvalidCastException.
        Me.tableT_Shz8perFhyo5_2Kani = CType(MyBase.Tables("T_Shz8perFhyo5_2Kani"),T_Shz8perFhyo5_2KaniDataTable)
        If (initTable = true) Then
            ' Guards the call below. After the table has been removed, the lookup above yields
            ' Nothing, and calling InitVars on it would throw NullReferenceException.
            If (Not (Me.tableT_Shz8perFhyo5_2Kani) Is Nothing) Then
                Me.tableT_Shz8perFhyo5_2Kani.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Builds the whole dataset schema from scratch: its name and settings, then one new typed
    ''' table added to Tables. It is called only from inside a BeginInit/EndInit bracket, by the
    ''' constructor and by InitializeDerivedDataSet. Calling it on a dataset that already holds the
    ''' table would fail, because a second table with the same name cannot be added to Tables.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "Shz8perFhyo5_2KaniData"
        Me.Prefix = ""
        ' With constraints enforced, any constraint the table defines is checked as rows change,
        ' and a violation raises an exception instead of being stored.
        Me.EnforceConstraints = true
        ' IncludeSchema makes the full schema travel with serialized data, so a receiver can
        ' rebuild the table structure without this class's initialisation running first.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The table's parameterless constructor names the table "T_Shz8perFhyo5_2Kani" and builds
        ' its columns, so the name InitVars later searches for is guaranteed to match.
        Me.tableT_Shz8perFhyo5_2Kani = New T_Shz8perFhyo5_2KaniDataTable()
        MyBase.Tables.Add(Me.tableT_Shz8perFhyo5_2Kani)
        ' Set after the table is added. The table does not override CaseSensitive, so it follows
        ' the dataset's value, and string comparisons in its searches, sorts and constraints
        ' become case-sensitive.
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Handles CollectionChanged from both Tables and Relations. Only a Remove action triggers a
    ''' refresh, because a removal is what can leave the cached table or column references pointing
    ''' at objects no longer in the dataset. Add and Refresh events are ignored.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            ' Any removal, including removing an unrelated relation, re-runs the full InitVars.
            ' This is cheap because it is only one name lookup plus the table's own column
            ' refresh.
            Me.InitVars
        End If
    End Sub
    
    Partial Public Class T_Shz8perFhyo5_2KaniDataTable
        ''' <summary>
        ''' Cached references to every column of the table, each exposed read-only through a
        ''' matching Column property. Each field stays Nothing until the table's initialisation
        ''' assigns it, so a property read before that returns Nothing.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Together with JimushoID, this is one of the two identifier columns that appear before
        ''' the numbered amount columns.
        ''' </summary>
        Private columnNaibuID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The numbered amount columns follow a fixed pattern. Each line number from 1 upward has
        ''' A, B, C and D variants. Some A, B and C variants carry a paired Kbn column declared
        ''' right after them, and several D variants add Wariai and WariaiKbn columns.
        ''' </summary>
        Private columnFhyo5_2Kingaku1A As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Declared next to Fhyo5_2Kingaku1A, like every Kbn field. Keep any new pair adjacent and
        ''' follow the same suffix so the pattern of value column plus Kbn column stays regular.
        ''' </summary>
        Private columnFhyo5_2Kingaku1AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku1B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku1BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku1C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku1CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku1D As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku2A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku2B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku2C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku2D As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku3A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku3B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku3C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku3D As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku4A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku4B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku4C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku4D As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku5A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku5B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku5C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku5D As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku6A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku6AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku6B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku6BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku6C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku6CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku6D As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku7A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku7B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku7C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku7D As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku7DWariai As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku7DWariaiKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku8A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku8B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku8C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku8D As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku8DWariai As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku8DWariaiKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku9A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku9B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku9C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku9D As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku9DWariai As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku9DWariaiKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku10A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku10B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku10C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku10D As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku10DWariai As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku10DWariaiKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku11A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku11B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku11C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku11D As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku11DWariai As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku11DWariaiKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku12A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku12B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku12C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku12D As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku13A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku13AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku13B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku13BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku13C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku13CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku13D As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku14A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku14AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku14B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku14BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku14C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku14CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku14D As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku15A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku15AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku15B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku15BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku15C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku15CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku15D As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku16A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku16AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku16B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku16BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku16C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku16CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku16D As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku17A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku17AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku17B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku17BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku17C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku17CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku17D As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku18A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku18AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku18B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku18BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku18C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku18CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku18D As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku19AMinashi As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku19A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku19AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku19BMinashi As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku19B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku19BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku19CMinashi As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku19C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku19CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku19DMinashi As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku19D As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku20A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku20AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku20B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku20BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku20C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku20CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku20D As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku21A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku21AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku21B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku21BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku21C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku21CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku21D As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku22A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku22AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku22B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku22BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku22C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku22CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku22D As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku23A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku23AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku23B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku23BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku23C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku23CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku23D As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku24A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku24AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku24B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku24BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku24C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku24CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku24D As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku25A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku25AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku25B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku25BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku25C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku25CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku25D As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku26A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku26AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku26B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku26BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku26C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku26CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku26D As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku27A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku27AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku27B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku27BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku27C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku27CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku27D As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku28A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku28AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku28B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku28BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku28C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku28CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku28D As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku29A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku29AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku29B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku29BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku29C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku29CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku29D As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Keisanshiki30A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Keisanshiki30AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku30A As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku30AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Keisanshiki30B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Keisanshiki30BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku30B As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku30BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Keisanshiki30C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Keisanshiki30CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku30C As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku30CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Keisanshiki30D As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Keisanshiki30DKbn As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku30D As Global.System.Data.DataColumn
        
        Private columnFhyo5_2Kingaku30DKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The last three columns come after all numbered amounts. Their names suggest row-change
        ''' tracking, but nothing in this class reads or writes them.
        ''' </summary>
        Private columnRowVersion As Global.System.Data.DataColumn
        
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets TableName before InitClass, so the table carries the name that the dataset's
        ''' InitVars looks up by. BeginInit and EndInit bracket the column build just as the dataset
        ''' constructor does.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "T_Shz8perFhyo5_2Kani"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Builds an empty typed table that copies settings from an existing table, but no columns
        ''' or rows. It assumes table belongs to a DataSet; if table.DataSet is Nothing, the
        ''' comparisons below throw NullReferenceException.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when the source table overrides its dataset's setting.
            ' Otherwise this table keeps following whatever dataset it later joins, instead of
            ' having the value pinned.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString text, which is the culture name. For example,
            ' "ja-JP" on the table against "ja-JP" on the dataset counts as equal, and nothing is
            ' copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace follows the same rule: it is copied only when the source table differs
            ' from its dataset, so an inherited namespace stays inherited.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, because they are table-level
            ' values with no dataset default to inherit.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Every Column property returns the field cached for that column, without searching the
        ''' Columns collection. The result is Nothing until the table's initialisation has assigned
        ''' the field, and it can point to a stale column if the schema changes without a refresh.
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
        
        Public ReadOnly Property Fhyo5_2Kingaku1AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku1A
            End Get
        End Property
        
        ''' <summary>
        ''' Kbn properties return the companion column declared right after the value column. Code
        ''' that updates a value usually needs the matching Kbn property as well, because the two
        ''' are separate columns.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku1AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku1AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku1BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku1B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku1BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku1BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku1CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku1C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku1CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku1CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku1DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku1D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku2AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku2A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku2BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku2B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku2CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku2C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku2DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku2D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku3AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku3A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku3BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku3B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku3CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku3C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku3DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku3D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku4AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku4A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku4BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku4B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku4CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku4C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku4DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku4D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku5AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku5A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku5BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku5B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku5CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku5C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku5DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku5D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku6AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku6A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku6AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku6AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku6BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku6B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku6BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku6BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku6CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku6C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku6CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku6CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku6DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku6D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku7AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku7A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku7BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku7B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku7CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku7C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku7DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku7D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku7DWariaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku7DWariai
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku7DWariaiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku7DWariaiKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku8AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku8A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku8BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku8B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku8CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku8C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku8DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku8D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku8DWariaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku8DWariai
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku8DWariaiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku8DWariaiKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku9AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku9A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku9BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku9B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku9CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku9C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku9DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku9D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku9DWariaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku9DWariai
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku9DWariaiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku9DWariaiKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku10AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku10A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku10BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku10B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku10CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku10C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku10DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku10D
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku10DWariaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku10DWariai
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku10DWariaiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku10DWariaiKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku11AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku11A
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in the Rows collection, so it returns 0 for an empty table. It also
        ''' includes rows marked Deleted but not yet accepted, because Rows still holds them.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
    End Class
End Class
