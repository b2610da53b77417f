Option Strict Off
Option Explicit On

'''<summary>
'''Shz6ShuFhyo5_2KaniData の型付きデータセットのうち、他の部分にないメンバー（型付きデータセット生成の形）。
'''</summary>
Partial Public Class Shz6ShuFhyo5_2KaniData
    ''' <summary>
    ''' Holds the same text that InitClass assigns to DataSetName. Code that identifies this data
    ''' set by the constant and code that reads DataSetName agree only while the two strings are
    ''' kept equal.
    ''' </summary>
    Public Const TypeDataSetId As String = "Shz6ShuFhyo5_2KaniData"
    
    ''' <summary>
    ''' Cached reference to the one table this data set builds. InitClass sets it. InitVars reads it
    ''' again by name after Clone or after a removal from Tables, so it becomes Nothing once no
    ''' table of that name is left.
    ''' </summary>
    Private tableT_Shz6ShuFhyo5_2Kani As T_Shz6ShuFhyo5_2KaniDataTable
    
    ''' <summary>
    ''' Builds the schema first, then starts watching the Tables and Relations collections. From
    ''' then on, removing a table or a relation makes SchemaChanged refresh the cached table
    ''' reference.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket InitClass so the data set treats the schema work as one
        ' initialization step. InitClass must stay between the two calls.
        Me.BeginInit
        Me.InitClass
        ' A single handler instance serves both collections. SchemaChanged ignores which
        ' collection raised the event and looks only at the action.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' Attached only after InitClass has added the table, so that initial Add is never seen by
        ' the handler. A later Remove is seen.
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        ' Relations share the handler. Removing a relation therefore also triggers a fresh read of
        ' the table reference, which leaves it unchanged while the table is still present.
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns the cached field instead of searching Tables, so it is cheap. It reflects the
    ''' collection only as of the last InitClass or InitVars, and after the table is removed it
    ''' returns Nothing.
    ''' </summary>
    Public ReadOnly Property T_Shz6ShuFhyo5_2Kani() As T_Shz6ShuFhyo5_2KaniDataTable
        Get
            Return Me.tableT_Shz6ShuFhyo5_2Kani
        End Get
    End Property
    
    ''' <summary>
    ''' Repeats the constructor's BeginInit, InitClass, EndInit sequence for the base DataSet to
    ''' call when it needs the typed schema built. It attaches no CollectionChanged handlers itself.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The CType succeeds only because the base Clone creates an instance of this same class. The
    ''' copy gets the structure but no rows.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As Shz6ShuFhyo5_2KaniData = CType(MyBase.Clone,Shz6ShuFhyo5_2KaniData)
        ' Reads the table again from the clone's own Tables collection and refreshes that table's
        ' column fields. As a result, the typed properties on the copy address the copy's table.
        cln.InitVars
        ' Copies the mode explicitly. A source switched away from IncludeSchema, the value
        ' InitClass sets, then produces a clone that serializes the same way.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Shorthand used by Clone and SchemaChanged. It always refreshes the table's own column fields
    ''' as well as the reference.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' The lookup uses the literal table name, which must match the TableName the table carries. If
    ''' no table has that name, the indexer yields Nothing and the field becomes Nothing. Passing
    ''' False refreshes only the reference and skips the table's own InitVars.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableT_Shz6ShuFhyo5_2Kani = CType(MyBase.Tables("T_Shz6ShuFhyo5_2Kani"),T_Shz6ShuFhyo5_2KaniDataTable)
        If (initTable = true) Then
            ' The guard keeps a missing table from causing a null reference. For example, after
            ' the table is removed, the field is Nothing and the table's InitVars is simply not
            ' called.
            If (Not (Me.tableT_Shz6ShuFhyo5_2Kani) Is Nothing) Then
                Me.tableT_Shz6ShuFhyo5_2Kani.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the data-set options, creates the table, and adds it to Tables. It runs inside the
    ''' BeginInit/EndInit bracket of whichever caller invoked it.
    ''' </summary>
    Private Sub InitClass()
        ' Must stay equal to TypeDataSetId.
        Me.DataSetName = "Shz6ShuFhyo5_2KaniData"
        ' With an empty prefix, XML written for this data set carries no namespace prefix.
        Me.Prefix = ""
        ' With True, a row change that breaks a constraint defined on the data set raises an error
        ' when it happens rather than being tolerated.
        Me.EnforceConstraints = true
        ' IncludeSchema makes the serialized form carry the full schema alongside the data, so the
        ' receiving side does not need to rebuild it first.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Creates the only table instance. InitVars later finds it again by its TableName.
        Me.tableT_Shz6ShuFhyo5_2Kani = New T_Shz6ShuFhyo5_2KaniDataTable()
        MyBase.Tables.Add(Me.tableT_Shz6ShuFhyo5_2Kani)
        ' Set after the table is in Tables. The data set passes the setting on to tables that have
        ' not set their own CaseSensitive, so string comparisons in the table become case
        ' sensitive.
        Me.CaseSensitive = true
    End Sub
    
    ''' <summary>
    ''' Reacts only to Remove; Add and Refresh leave the cached reference alone. After the table is
    ''' removed, InitVars finds nothing under its name and sets the field to Nothing, so
    ''' T_Shz6ShuFhyo5_2Kani then returns Nothing.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Signature for handlers of row-change notifications on this table. Handlers receive the typed
    ''' event arguments declared at the end of this class, which carry the row and the
    ''' DataRowAction.
    ''' </summary>
    Public Delegate Sub T_Shz6ShuFhyo5_2KaniRowChangeEventHandler(ByVal sender As Object, ByVal e As T_Shz6ShuFhyo5_2KaniRowChangeEvent)
    
    Partial Public Class T_Shz6ShuFhyo5_2KaniDataTable
        ''' <summary>
        ''' Each column accessor returns a DataColumn field of the table, so callers can index a row
        ''' by column object rather than by name. This one pairs with Fhyo5_2Kingaku6BKbn, and
        ''' SetFhyo5_2Kingaku6BNull clears it on a row.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku6BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku6B
            End Get
        End Property
        
        ''' <summary>
        ''' Companion column to Fhyo5_2Kingaku6B. It is a separate cell, so clearing or changing one
        ''' does not touch the other.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku6BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku6BKbn
            End Get
        End Property
        
        ''' <summary>
        ''' SetFhyo5_2Kingaku6CNull clears this column on a row. Its companion is
        ''' Fhyo5_2Kingaku6CKbn.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku6CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku6C
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku6C. Passing this object to the row indexer avoids a lookup by
        ''' name.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku6CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku6CKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Listed after the 6B and 6C pairs. SetFhyo5_2Kingaku6DNull clears it on a row.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku6DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku6D
            End Get
        End Property
        
        ''' <summary>
        ''' Group 7 runs A to D and then adds DWariai and DWariaiKbn columns after D.
        ''' SetFhyo5_2Kingaku7ANull clears this one.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku7AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku7A
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku7BNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku7BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku7B
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku7CNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku7CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku7C
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku7DNull. The two Wariai columns that follow sit
        ''' beside it as separate cells.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku7DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku7D
            End Get
        End Property
        
        ''' <summary>
        ''' A separate cell from Fhyo5_2Kingaku7D, so nulling one through its SetNull method leaves
        ''' the other as it was. SetFhyo5_2Kingaku7DWariaiNull clears this one.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku7DWariaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku7DWariai
            End Get
        End Property
        
        ''' <summary>
        ''' Pairs with Fhyo5_2Kingaku7DWariai the way the other Kbn columns pair with the column
        ''' listed just before them.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku7DWariaiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku7DWariaiKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Group 8 repeats the layout of group 7: A to D, then DWariai and DWariaiKbn.
        ''' SetFhyo5_2Kingaku8ANull clears this column.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku8AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku8A
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku8BNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku8BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku8B
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku8CNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku8CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku8C
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku8DNull, independently of the Wariai columns after
        ''' it.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku8DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku8D
            End Get
        End Property
        
        ''' <summary>
        ''' SetFhyo5_2Kingaku8DWariaiNull clears this cell and nothing else.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku8DWariaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku8DWariai
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku8DWariai, stored in its own cell.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku8DWariaiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku8DWariaiKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Group 9 uses the same six-column layout as groups 7 and 8. SetFhyo5_2Kingaku9ANull
        ''' clears this one.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku9AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku9A
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku9BNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku9BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku9B
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku9CNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku9CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku9C
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku9DNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku9DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku9D
            End Get
        End Property
        
        ''' <summary>
        ''' SetFhyo5_2Kingaku9DWariaiNull clears this column without touching Fhyo5_2Kingaku9D.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku9DWariaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku9DWariai
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku9DWariai.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku9DWariaiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku9DWariaiKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Group 10 follows the same A to D plus DWariai and DWariaiKbn layout.
        ''' SetFhyo5_2Kingaku10ANull clears this one.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku10AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku10A
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku10BNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku10BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku10B
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku10CNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku10CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku10C
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku10DNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku10DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku10D
            End Get
        End Property
        
        ''' <summary>
        ''' SetFhyo5_2Kingaku10DWariaiNull clears this column alone.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku10DWariaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku10DWariai
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku10DWariai.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku10DWariaiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku10DWariaiKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Group 11 repeats the group 7 layout. SetFhyo5_2Kingaku11ANull clears this one.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku11AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku11A
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku11BNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku11BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku11B
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku11CNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku11CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku11C
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku11DNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku11DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku11D
            End Get
        End Property
        
        ''' <summary>
        ''' SetFhyo5_2Kingaku11DWariaiNull clears this column alone.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku11DWariaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku11DWariai
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku11DWariai.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku11DWariaiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku11DWariaiKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Group 12 is the last group with the DWariai pair after D. SetFhyo5_2Kingaku12ANull
        ''' clears this one.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku12AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku12A
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku12BNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku12BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku12B
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku12CNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku12CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku12C
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku12DNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku12DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku12D
            End Get
        End Property
        
        ''' <summary>
        ''' SetFhyo5_2Kingaku12DWariaiNull clears this column alone.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku12DWariaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku12DWariai
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku12DWariai.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku12DWariaiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku12DWariaiKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Group 13 lists its four columns A to D one after another. SetFhyo5_2Kingaku13ANull
        ''' clears this one.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku13AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku13A
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku13BNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku13BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku13B
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku13CNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku13CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku13C
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku13DNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku13DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku13D
            End Get
        End Property
        
        ''' <summary>
        ''' From group 14 on, A, B and C are each followed by a Kbn companion and D is listed by
        ''' itself. SetFhyo5_2Kingaku14ANull clears this one.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku14AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku14A
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku14A, held in its own cell.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku14AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku14AKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku14BNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku14BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku14B
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku14B.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku14BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku14BKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku14CNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku14CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku14C
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku14C.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku14CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku14CKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Closes group 14. SetFhyo5_2Kingaku14DNull clears it.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku14DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku14D
            End Get
        End Property
        
        ''' <summary>
        ''' Group 15 uses the group 14 layout. SetFhyo5_2Kingaku15ANull clears this one.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku15AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku15A
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku15A.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku15AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku15AKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku15BNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku15BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku15B
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku15B.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku15BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku15BKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku15CNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku15CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku15C
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku15C.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku15CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku15CKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku15DNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku15DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku15D
            End Get
        End Property
        
        ''' <summary>
        ''' Group 16 uses the group 14 layout. SetFhyo5_2Kingaku16ANull clears this one.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku16AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku16A
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku16A.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku16AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku16AKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku16BNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku16BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku16B
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku16B.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku16BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku16BKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku16CNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku16CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku16C
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku16C.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku16CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku16CKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku16DNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku16DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku16D
            End Get
        End Property
        
        ''' <summary>
        ''' Group 17 uses the group 14 layout. SetFhyo5_2Kingaku17ANull clears this one.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku17AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku17A
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku17A.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku17AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku17AKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku17BNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku17BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku17B
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku17B.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku17BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku17BKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku17CNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku17CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku17C
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku17C.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku17CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku17CKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku17DNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku17DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku17D
            End Get
        End Property
        
        ''' <summary>
        ''' Group 18 uses the group 14 layout. SetFhyo5_2Kingaku18ANull clears this one.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku18AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku18A
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku18A.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku18AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku18AKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku18BNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku18BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku18B
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku18B.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku18BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku18BKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku18CNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku18CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku18C
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku18C.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku18CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku18CKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku18DNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku18DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku18D
            End Get
        End Property
        
        ''' <summary>
        ''' Group 19 uses the group 14 layout. SetFhyo5_2Kingaku19ANull clears this one.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku19AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku19A
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku19A.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku19AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku19AKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku19BNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku19BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku19B
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku19B.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku19BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku19BKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku19CNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku19CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku19C
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku19C.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku19CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku19CKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku19DNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku19DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku19D
            End Get
        End Property
        
        ''' <summary>
        ''' Group 20 uses the group 14 layout. SetFhyo5_2Kingaku20ANull clears this one.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku20AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku20A
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku20A.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku20AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku20AKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku20BNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku20BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku20B
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku20B.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku20BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku20BKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku20CNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku20CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku20C
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku20C.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku20CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku20CKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku20DNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku20DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku20D
            End Get
        End Property
        
        ''' <summary>
        ''' Group 21 places a Minashi column before each of A to D. This is a separate cell from
        ''' Fhyo5_2Kingaku21A, and SetFhyo5_2Kingaku21AMinashiNull clears it.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku21AMinashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku21AMinashi
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared by SetFhyo5_2Kingaku21ANull, which leaves the Minashi column before it and the
        ''' Kbn column after it unchanged.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku21AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku21A
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku21A.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku21AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku21AKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Minashi column of the B slot. SetFhyo5_2Kingaku21BMinashiNull clears it.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku21BMinashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku21BMinashi
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku21BNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku21BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku21B
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku21B.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku21BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku21BKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Minashi column of the C slot. SetFhyo5_2Kingaku21CMinashiNull clears it.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku21CMinashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku21CMinashi
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku21CNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku21CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku21C
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku21C.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku21CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku21CKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Minashi column of the D slot, listed just before Fhyo5_2Kingaku21D.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku21DMinashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku21DMinashi
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku21DNull, separately from its Minashi column.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku21DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku21D
            End Get
        End Property
        
        ''' <summary>
        ''' Group 22 goes back to the group 14 layout. SetFhyo5_2Kingaku22ANull clears this one.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku22AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku22A
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku22A.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku22AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku22AKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku22BNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku22BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku22B
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku22B.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku22BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku22BKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku22CNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku22CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku22C
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku22C.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku22CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku22CKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku22DNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku22DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku22D
            End Get
        End Property
        
        ''' <summary>
        ''' Group 23 uses the group 14 layout. SetFhyo5_2Kingaku23ANull clears this one.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku23AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku23A
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku23A.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku23AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku23AKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku23BNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku23BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku23B
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku23B.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku23BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku23BKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku23CNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku23CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku23C
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku23C.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku23CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku23CKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku23DNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku23DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku23D
            End Get
        End Property
        
        ''' <summary>
        ''' Group 24 uses the group 14 layout. SetFhyo5_2Kingaku24ANull clears this one.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku24AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku24A
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku24A.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku24AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku24AKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku24BNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku24BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku24B
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku24B.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku24BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku24BKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku24CNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku24CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku24C
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku24C.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku24CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku24CKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku24DNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku24DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku24D
            End Get
        End Property
        
        ''' <summary>
        ''' Group 25 uses the group 14 layout. SetFhyo5_2Kingaku25ANull clears this one.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku25AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku25A
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku25A.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku25AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku25AKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku25BNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku25BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku25B
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku25B.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku25BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku25BKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku25CNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku25CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku25C
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku25C.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku25CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku25CKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku25DNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku25DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku25D
            End Get
        End Property
        
        ''' <summary>
        ''' Group 26 uses the group 14 layout. SetFhyo5_2Kingaku26ANull clears this one.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku26AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku26A
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku26A.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku26AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku26AKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku26BNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku26BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku26B
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku26B.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku26BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku26BKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku26CNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku26CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku26C
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku26C.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku26CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku26CKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku26DNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku26DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku26D
            End Get
        End Property
        
        ''' <summary>
        ''' Group 27 uses the group 14 layout. SetFhyo5_2Kingaku27ANull clears this one.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku27AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku27A
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku27A.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku27AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku27AKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku27BNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku27BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku27B
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku27B.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku27BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku27BKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku27CNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku27CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku27C
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku27C.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku27CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku27CKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku27DNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku27DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku27D
            End Get
        End Property
        
        ''' <summary>
        ''' Group 28 uses the group 14 layout. SetFhyo5_2Kingaku28ANull clears this one.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku28AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku28A
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku28A.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku28AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku28AKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku28BNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku28BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku28B
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku28B.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku28BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku28BKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku28CNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku28CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku28C
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku28C.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku28CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku28CKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku28DNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku28DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku28D
            End Get
        End Property
        
        ''' <summary>
        ''' Group 29 uses the group 14 layout. SetFhyo5_2Kingaku29ANull clears this one.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku29AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku29A
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku29A.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku29AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku29AKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku29BNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku29BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku29B
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku29B.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku29BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku29BKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku29CNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku29CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku29C
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku29C.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku29CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku29CKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku29DNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku29DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku29D
            End Get
        End Property
        
        ''' <summary>
        ''' Group 30 uses the group 14 layout. SetFhyo5_2Kingaku30ANull clears this one.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku30AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku30A
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku30A.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku30AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku30AKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku30BNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku30BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku30B
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku30B.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku30BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku30BKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku30CNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku30CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku30C
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku30C.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku30CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku30CKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku30DNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku30DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku30D
            End Get
        End Property
        
        ''' <summary>
        ''' Group 31 uses the group 14 layout. SetFhyo5_2Kingaku31ANull clears this one.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku31AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku31A
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku31A.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku31AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku31AKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku31BNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku31BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku31B
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku31B.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku31BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku31BKbn
            End Get
        End Property
        
        ''' <summary>
        ''' C slot of group 31. Its value is read and written on a row by passing this object to the
        ''' indexer.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku31CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku31C
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku31C.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku31CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku31CKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku31DNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku31DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku31D
            End Get
        End Property
        
        ''' <summary>
        ''' Group 32 uses the group 14 layout. SetFhyo5_2Kingaku32ANull clears this one.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku32AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku32A
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku32A.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku32AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku32AKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku32BNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku32BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku32B
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku32B.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku32BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku32BKbn
            End Get
        End Property
        
        ''' <summary>
        ''' C slot of group 32. It is reached through the row indexer with this column object.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku32CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku32C
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku32C.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku32CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku32CKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku32DNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku32DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku32D
            End Get
        End Property
        
        ''' <summary>
        ''' Group 33 uses the group 14 layout. SetFhyo5_2Kingaku33ANull clears this one.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku33AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku33A
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku33A.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku33AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku33AKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku33BNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku33BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku33B
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku33B.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku33BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku33BKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku33CNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku33CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku33C
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku33C.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku33CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku33CKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku33DNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku33DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku33D
            End Get
        End Property
        
        ''' <summary>
        ''' Group 34 uses the group 14 layout. SetFhyo5_2Kingaku34ANull clears this one.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku34AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku34A
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku34A.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku34AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku34AKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku34BNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku34BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku34B
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku34B.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku34BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku34BKbn
            End Get
        End Property
        
        ''' <summary>
        ''' C slot of group 34. It is reached through the row indexer with this column object.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku34CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku34C
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku34C.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku34CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku34CKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku34DNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku34DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku34D
            End Get
        End Property
        
        ''' <summary>
        ''' Group 35 uses the group 14 layout. SetFhyo5_2Kingaku35ANull clears this one.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku35AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku35A
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku35A.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku35AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku35AKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku35BNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku35BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku35B
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku35B.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku35BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku35BKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku35CNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku35CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku35C
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku35C.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku35CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku35CKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku35DNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku35DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku35D
            End Get
        End Property
        
        ''' <summary>
        ''' Group 36 is the last group with the group 14 layout. SetFhyo5_2Kingaku36ANull clears
        ''' this one.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku36AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku36A
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku36A.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku36AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku36AKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku36BNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku36BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku36B
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku36B.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku36BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku36BKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku36CNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku36CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku36C
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku36C.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku36CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku36CKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku36DNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku36DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku36D
            End Get
        End Property
        
        ''' <summary>
        ''' Group 37 places a Keisanshiki column before each Kingaku column, and each of the two
        ''' carries its own Kbn companion. SetFhyo5_2Keisanshiki37ANull clears this one.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Keisanshiki37AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Keisanshiki37A
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Keisanshiki37A. It is separate from the Kbn column of
        ''' Fhyo5_2Kingaku37A.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Keisanshiki37AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Keisanshiki37AKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared by SetFhyo5_2Kingaku37ANull, independently of the Keisanshiki column before it.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku37AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku37A
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku37A.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku37AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku37AKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Keisanshiki column of the B slot. SetFhyo5_2Keisanshiki37BNull clears it.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Keisanshiki37BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Keisanshiki37B
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Keisanshiki37B.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Keisanshiki37BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Keisanshiki37BKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku37BNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku37BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku37B
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku37B.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku37BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku37BKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Keisanshiki column of the C slot. SetFhyo5_2Keisanshiki37CNull clears it.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Keisanshiki37CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Keisanshiki37C
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Keisanshiki37C.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Keisanshiki37CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Keisanshiki37CKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku37CNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku37CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku37C
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku37C.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku37CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku37CKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Keisanshiki column of the D slot. SetFhyo5_2Keisanshiki37DNull clears it.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Keisanshiki37DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Keisanshiki37D
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Keisanshiki37D.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Keisanshiki37DKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Keisanshiki37DKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Cleared on a row by SetFhyo5_2Kingaku37DNull.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku37DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku37D
            End Get
        End Property
        
        ''' <summary>
        ''' Companion of Fhyo5_2Kingaku37D and the last column in group 37.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku37DKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku37DKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Pass this object to the row indexer or to DataRow.IsNull to read the version cell
        ''' without a lookup by name.
        ''' </summary>
        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property
        
        ''' <summary>
        ''' The row's LastUpdateUserID property asks this column for its ColumnName and then indexes
        ''' by that name.
        ''' </summary>
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property
        
        ''' <summary>
        ''' Backs both NLastUpdateTime and LastUpdateTime on the row. The two differ only in how
        ''' they treat a value that is not a Date.
        ''' </summary>
        Public ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property
        
        ''' <summary>
        ''' Mirrors Rows.Count. Rows marked Deleted are still in Rows until AcceptChanges, so they
        ''' are counted too.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Index is zero-based. An index outside 0 to Count minus 1 makes Rows throw, and the cast
        ''' fails for any row in Rows that is not of the typed row class.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_Shz6ShuFhyo5_2KaniRow
            Get
                Return CType(Me.Rows(index),T_Shz6ShuFhyo5_2KaniRow)
            End Get
        End Property
        
        ''' <summary>
        ''' With EnforceConstraints set to True by InitClass, a row that breaks a constraint on this
        ''' table is refused here. A row that belongs to another table, or is already in this one,
        ''' is refused as well.
        ''' </summary>
        Public Sub AddT_Shz6ShuFhyo5_2KaniRow(ByVal row As T_Shz6ShuFhyo5_2KaniRow)
            Me.Rows.Add(row)
        End Sub
    End Class
    
    Partial Public Class T_Shz6ShuFhyo5_2KaniRow
        ''' <summary>
        ''' Reads the cell by column name rather than by DataColumn, so each get or set looks the
        ''' name up in the row's table. The raw value, which may be DBNull.Value, is passed to
        ''' NullReplace.NStr before it is returned. The setter stores the given value as it is.
        ''' </summary>
        Public Property LastUpdateUserID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz6ShuFhyo5_2Kani.LastUpdateUserIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Exposes the raw cell, so a DBNull.Value comes back as it is without an exception.
        ''' Callers can test for it before using LastUpdateTime, and they can assign DBNull.Value
        ''' here to clear the cell.
        ''' </summary>
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_Shz6ShuFhyo5_2Kani.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed view of the same cell that NLastUpdateTime exposes untyped.
        ''' </summary>
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    ' CType on a DBNull.Value raises InvalidCastException, which the Catch below
                    ' turns into the typed-data-set exception.
                    Return CType(Me(Me.tableT_Shz6ShuFhyo5_2Kani.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    ' Wraps the original exception as the inner exception. The message states that
                    ' the value is DBNull for any value that fails the cast to Date.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz6ShuFhyo5_2Kani' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Date is a value type, so this setter always stores a date and cannot clear the
                ' cell; NLastUpdateTime is the way to write DBNull.Value.
                Me(Me.tableT_Shz6ShuFhyo5_2Kani.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each SetNull method writes DBNull.Value through the DataColumn indexer, which goes
        ''' through the row's normal change path: column change events fire and the column's own
        ''' null rules apply. On a row already marked Deleted the assignment throws.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku1ANull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku1AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku1B, after which IsNull on that column reports True for this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku1BNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku1BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku1C on this row only. Other rows keep their values.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku1CNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku1CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku1D, the last of group 1.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku1DNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku1DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku2A. Inside an edit begun with BeginEdit, CancelEdit restores the
        ''' previous value.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku2ANull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku2AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku2B on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku2BNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku2BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku2C on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku2CNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku2CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku2D on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku2DNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku2DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku3A. Until AcceptChanges, the row keeps the previous value as its
        ''' original version.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku3ANull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku3AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku3B on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku3BNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku3BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku3C on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku3CNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku3CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku3D on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku3DNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku3DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku4A on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku4ANull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku4AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku4B on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku4BNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku4BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku4C on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku4CNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku4CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku4D on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku4DNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku4DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku5A on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku5ANull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku5AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku5B on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku5BNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku5BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku5C on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku5CNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku5CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku5D on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku5DNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku5DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku6A on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku6ANull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku6AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku6B but leaves its Kbn companion as it was.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku6BNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku6BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku6C but leaves its Kbn companion as it was.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku6CNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku6CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku6D on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku6DNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku6DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku7A on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku7ANull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku7AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku7B on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku7BNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku7BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku7C on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku7CNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku7CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku7D only. The DWariai columns need their own calls.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku7DNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku7DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku7DWariai but leaves its WariaiKbn companion and Fhyo5_2Kingaku7D
        ''' unchanged.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku7DWariaiNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku7DWariaiColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku8A on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku8ANull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku8AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku8B on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku8BNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku8BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku8C on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku8CNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku8CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku8D only, not the Wariai columns beside it.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku8DNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku8DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku8DWariai without touching its WariaiKbn companion.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku8DWariaiNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku8DWariaiColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku9A on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku9ANull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku9AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku9B on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku9BNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku9BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku9C on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku9CNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku9CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku9D only.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku9DNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku9DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku9DWariai without touching its WariaiKbn companion.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku9DWariaiNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku9DWariaiColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku10A on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku10ANull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku10AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku10B on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku10BNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku10BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku10C on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku10CNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku10CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku10D only.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku10DNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku10DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku10DWariai without touching its WariaiKbn companion.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku10DWariaiNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku10DWariaiColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku11A on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku11ANull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku11AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku11B on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku11BNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku11BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku11C on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku11CNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku11CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku11D only.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku11DNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku11DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku11DWariai without touching its WariaiKbn companion.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku11DWariaiNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku11DWariaiColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku12A on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku12ANull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku12AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku12B on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku12BNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku12BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku12C on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku12CNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku12CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku12D only.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku12DNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku12DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku12DWariai without touching its WariaiKbn companion.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku12DWariaiNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku12DWariaiColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku13A on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku13ANull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku13AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku13B on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku13BNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku13BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku13C on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku13CNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku13CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku13D on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku13DNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku13DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku14A. Its Kbn companion keeps whatever it held.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku14ANull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku14AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku14B. Its Kbn companion is unchanged.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku14BNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku14BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku14C. Its Kbn companion is unchanged.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku14CNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku14CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku14D on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku14DNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku14DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku15A. Its Kbn companion is unchanged.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku15ANull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku15AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku15B. Its Kbn companion is unchanged.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku15BNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku15BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku15C. Its Kbn companion is unchanged.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku15CNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku15CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku15D on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku15DNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku15DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku16A on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku16ANull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku16AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku16B on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku16BNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku16BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku16C on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku16CNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku16CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku16D on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku16DNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku16DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku17A on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku17ANull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku17AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku17B on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku17BNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku17BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku17C on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku17CNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku17CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku17D on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku17DNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku17DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku18A on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku18ANull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku18AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku18B on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku18BNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku18BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku18C on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku18CNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku18CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku18D on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku18DNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku18DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku19A on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku19ANull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku19AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku19B on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku19BNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku19BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku19C on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku19CNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku19CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku19D on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku19DNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku19DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku20A on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku20ANull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku20AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku20B on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku20BNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku20BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku20C on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku20CNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku20CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku20D on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku20DNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku20DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears the Minashi column of slot A only. Fhyo5_2Kingaku21A keeps its value.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku21AMinashiNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21AMinashiColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku21A and leaves its Minashi and Kbn neighbours alone.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku21ANull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears the Minashi column of slot B only.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku21BMinashiNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21BMinashiColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku21B on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku21BNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears the Minashi column of slot C only.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku21CMinashiNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21CMinashiColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku21C on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku21CNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku21D; its Minashi column is a separate cell and keeps its value.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku21DNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku21DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku22A on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku22ANull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku22AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku22B on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku22BNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku22BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku22C on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku22CNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku22CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku22D on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku22DNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku22DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku23A on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku23ANull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku23AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku23B on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku23BNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku23BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku23C on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku23CNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku23CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku23D on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku23DNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku23DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku24A on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku24ANull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku24AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku24B on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku24BNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku24BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku24C on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku24CNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku24CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku24D on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku24DNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku24DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku25A on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku25ANull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku25AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku25B on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku25BNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku25BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku25C on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku25CNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku25CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku25D on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku25DNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku25DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku26A on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku26ANull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku26AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku26B on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku26BNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku26BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku26C on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku26CNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku26CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku26D on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku26DNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku26DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku27A on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku27ANull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku27AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku27B on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku27BNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku27BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku27C on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku27CNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku27CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku27D on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku27DNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku27DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku28A on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku28ANull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku28AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku28B on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku28BNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku28BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku28C on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku28CNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku28CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku28D on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku28DNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku28DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku29A on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku29ANull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku29AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku29B on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku29BNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku29BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku29C on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku29CNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku29CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku29D on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku29DNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku29DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku30A on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku30ANull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku30AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku30B on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku30BNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku30BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku30C on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku30CNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku30CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku30D on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku30DNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku30DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku31A on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku31ANull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku31AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku31B on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku31BNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku31BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku31D. It follows the B method directly in this list.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku31DNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku31DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku32A on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku32ANull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku32AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku32B on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku32BNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku32BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku32D. It follows the B method directly in this list.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku32DNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku32DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku33A on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku33ANull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku33AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku33B on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku33BNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku33BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku33C on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku33CNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku33CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku33D on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku33DNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku33DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku34A on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku34ANull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku34AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku34B on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku34BNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku34BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku34D. It follows the B method directly in this list.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku34DNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku34DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku35A on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku35ANull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku35AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku35B on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku35BNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku35BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku35C on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku35CNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku35CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku35D on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku35DNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku35DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku36A on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku36ANull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku36AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku36B on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku36BNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku36BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku36C on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku36CNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku36CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku36D on this row.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku36DNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku36DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears the Keisanshiki column of slot A. Fhyo5_2Kingaku37A and both Kbn companions are
        ''' left as they were.
        ''' </summary>
        Public Sub SetFhyo5_2Keisanshiki37ANull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Keisanshiki37AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku37A without touching Fhyo5_2Keisanshiki37A.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku37ANull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku37AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears the Keisanshiki column of slot B only.
        ''' </summary>
        Public Sub SetFhyo5_2Keisanshiki37BNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Keisanshiki37BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku37B without touching its Keisanshiki column.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku37BNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku37BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears the Keisanshiki column of slot C only.
        ''' </summary>
        Public Sub SetFhyo5_2Keisanshiki37CNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Keisanshiki37CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku37C without touching its Keisanshiki column.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku37CNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku37CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears the Keisanshiki column of slot D only.
        ''' </summary>
        Public Sub SetFhyo5_2Keisanshiki37DNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Keisanshiki37DColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Fhyo5_2Kingaku37D, the last SetNull method of the row class.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku37DNull()
            Me(Me.tableT_Shz6ShuFhyo5_2Kani.Fhyo5_2Kingaku37DColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    ''' <summary>
    ''' Event arguments passed to the delegate declared above. The row and action are fixed when the
    ''' object is built and can only be read afterwards.
    ''' </summary>
    Public Class T_Shz6ShuFhyo5_2KaniRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row the change applies to, as given to the constructor. It is not checked against
        ''' Nothing.
        ''' </summary>
        Private eventRow As T_Shz6ShuFhyo5_2KaniRow
        
        ''' <summary>
        ''' The kind of change, such as Add, Change or Delete, as a DataRowAction value.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both arguments as given, with no checks. A handler therefore sees exactly what
        ''' the code raising the event passed in.
        ''' </summary>
        Public Sub New(ByVal row As T_Shz6ShuFhyo5_2KaniRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the stored row. Reading it from a Delete notification still returns the row
        ''' object, but reading its values may throw once the row is marked Deleted.
        ''' </summary>
        Public ReadOnly Property Row() As T_Shz6ShuFhyo5_2KaniRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the stored action, which lets one handler tell the kinds of change apart and
        ''' branch on them.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
