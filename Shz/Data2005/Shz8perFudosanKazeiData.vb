Option Strict Off
Option Explicit On

Partial Public Class Shz8perFudosanKazeiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz8perFudosanKazeiDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_Shz8perFudosanKazeiRow)
        
        ''' <summary>
        ''' These fields follow the table's column order, which the value list in
        ''' AddT_Shz8perFudosanKazeiRow must match. They are assigned only in InitVars.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Second of the two values FindByJimushoIDNaibuID passes to Rows.Find, and position 1
        ''' (counting from 0) in the value list of the filling overload. Its parameter there is
        ''' Integer, so Nothing passed for it arrives as 0, and that 0 is then part of the key that
        ''' Rows.Add checks for duplicates.
        ''' </summary>
        Private columnNaibuID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Position 2 in the value list, the last entry before the amounts begin at position 3.
        ''' </summary>
        Private columnFudosanKazeiZeiTekiyoKbn As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Group 1 takes positions 3 to 7, one column per letter A to E in order, so 1A is position
        ''' 3 and 1E is position 7.
        ''' </summary>
        Private columnFudosanKazei1A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei1B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei1C As Global.System.Data.DataColumn
        
        Private columnFudosanKazei1D As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' 1E at position 7 closes group 1. Group 2 begins directly after it at position 8, with no
        ''' other column between them.
        ''' </summary>
        Private columnFudosanKazei1E As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Group 2 fills positions 8 to 12, again A to E in order.
        ''' </summary>
        Private columnFudosanKazei2A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei2B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei2C As Global.System.Data.DataColumn
        
        Private columnFudosanKazei2D As Global.System.Data.DataColumn
        
        Private columnFudosanKazei2E As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' A String column at position 13, set between group 2 and group 3. Because of it, group 3
        ''' starts one place later than the A-to-E pattern alone would give: 3A is position 14, not
        ''' 13.
        ''' </summary>
        Private columnFudosanKazeiName3 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Group 3 holds positions 14 to 18, 3A through 3E.
        ''' </summary>
        Private columnFudosanKazei3A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei3B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei3C As Global.System.Data.DataColumn
        
        Private columnFudosanKazei3D As Global.System.Data.DataColumn
        
        Private columnFudosanKazei3E As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Group 4 holds positions 19 to 23, 4A through 4E.
        ''' </summary>
        Private columnFudosanKazei4A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei4B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei4C As Global.System.Data.DataColumn
        
        Private columnFudosanKazei4D As Global.System.Data.DataColumn
        
        Private columnFudosanKazei4E As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Group 5 holds positions 24 to 28, 5A through 5E.
        ''' </summary>
        Private columnFudosanKazei5A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei5B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei5C As Global.System.Data.DataColumn
        
        Private columnFudosanKazei5D As Global.System.Data.DataColumn
        
        Private columnFudosanKazei5E As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Group 6 has only two columns, 6A at position 29 and 6B at position 30, so group 7 starts
        ''' at 31 rather than at 34.
        ''' </summary>
        Private columnFudosanKazei6A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei6B As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' 7A at position 31 starts group 7.
        ''' </summary>
        Private columnFudosanKazei7A As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' 7C follows 7A directly at position 32 because no 7B field exists. A 7B column would need
        ''' its own field, its own entry in the value list and its own InitVars lookup, and every
        ''' later position would then move up by one.
        ''' </summary>
        Private columnFudosanKazei7C As Global.System.Data.DataColumn
        
        Private columnFudosanKazei7D As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' 7E at position 34 ends group 7 after four columns, not five.
        ''' </summary>
        Private columnFudosanKazei7E As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Groups 8 and 9 take two positions each: 8A is 35, 8B is 36, 9A is 37 and 9B is 38.
        ''' </summary>
        Private columnFudosanKazei8A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei8B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei9A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei9B As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Group 10 returns to the five-letter pattern at positions 39 to 43.
        ''' </summary>
        Private columnFudosanKazei10A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei10B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei10C As Global.System.Data.DataColumn
        
        Private columnFudosanKazei10D As Global.System.Data.DataColumn
        
        Private columnFudosanKazei10E As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Group 11 holds positions 44 to 48, 11A through 11E.
        ''' </summary>
        Private columnFudosanKazei11A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei11B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei11C As Global.System.Data.DataColumn
        
        Private columnFudosanKazei11D As Global.System.Data.DataColumn
        
        Private columnFudosanKazei11E As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The second String column set among the amounts, at position 49, directly after 11E and
        ''' before group 12.
        ''' </summary>
        Private columnFudosanKazeiName12 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Group 12 holds positions 50 to 54, shifted by one because of the String column at 49.
        ''' </summary>
        Private columnFudosanKazei12A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei12B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei12C As Global.System.Data.DataColumn
        
        Private columnFudosanKazei12D As Global.System.Data.DataColumn
        
        Private columnFudosanKazei12E As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Group 13 holds positions 55 to 59, 13A through 13E.
        ''' </summary>
        Private columnFudosanKazei13A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei13B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei13C As Global.System.Data.DataColumn
        
        Private columnFudosanKazei13D As Global.System.Data.DataColumn
        
        Private columnFudosanKazei13E As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Group 14 holds positions 60 to 64, 14A through 14E.
        ''' </summary>
        Private columnFudosanKazei14A As Global.System.Data.DataColumn
        
        Private columnFudosanKazei14B As Global.System.Data.DataColumn
        
        Private columnFudosanKazei14C As Global.System.Data.DataColumn
        
        Private columnFudosanKazei14D As Global.System.Data.DataColumn
        
        Private columnFudosanKazei14E As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' 15A stands alone at position 65 as the last amount. It is a single Decimal column, not
        ''' the start of a group.
        ''' </summary>
        Private columnFudosanKazei15A As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Position 66, the only column in the value list that is filled from an array parameter.
        ''' </summary>
        Private columnRowVersion As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Position 67, filled from a String parameter.
        ''' </summary>
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Position 68, the last of the 69 entries. The filling overload takes a Date, so Nothing
        ''' passed for it arrives as Date's default value rather than as DBNull.
        ''' </summary>
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei9BColumn() As Global.System.Data.DataColumn
            Get
                ' Each ...Column property returns the field that InitVars last bound by name. It
                ' is only as current as the last InitVars call on this table.
                Return Me.columnFudosanKazei9B
            End Get
        End Property
        
        ''' <summary>
        ''' A row's value can be read by passing this column object to the row's indexer, as
        ''' row(table.FudosanKazei10AColumn). That skips the name lookup that a string index needs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei10AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei10A
            End Get
        End Property
        
        ''' <summary>
        ''' The column object belongs to this table alone. Indexing a row of a different table with
        ''' it, such as a row of a table made by Clone, throws an ArgumentException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei10BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei10B
            End Get
        End Property
        
        ''' <summary>
        ''' DebuggerNonUserCodeAttribute makes a debugger with Just My Code enabled step over this
        ''' getter instead of into it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei10CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei10C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei10DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei10D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei10EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei10E
            End Get
        End Property
        
        ''' <summary>
        ''' Being ReadOnly, the property gives callers no way to swap the column. The field changes
        ''' only when InitVars assigns it again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei11AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei11A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei11BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei11B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei11CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei11C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei11DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei11D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei11EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei11E
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the column filled from the FudosanKazeiName12 String parameter, at position 49.
        ''' It sits among the amount columns but is not one of them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazeiName12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazeiName12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei12AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei12A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei12BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei12B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei12CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei12C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei12DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei12D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei12EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei12E
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei13AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei13A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei13BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei13B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei13CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei13C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei13DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei13D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei13EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei13E
            End Get
        End Property
        
        ''' <summary>
        ''' Group 14's getters return the columns at positions 60 to 64, in the same A-to-E order as
        ''' the fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei14AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei14A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei14BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei14B
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei14CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei14C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei14DColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei14D
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei14EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei14E
            End Get
        End Property
        
        ''' <summary>
        ''' The last amount column. The getters after it return RowVersion and the two LastUpdate
        ''' columns, which come after all the amounts in the value list.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FudosanKazei15AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFudosanKazei15A
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the column at position 66, which the filling overload sets from its Byte array
        ''' parameter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the column at position 68, the last one the filling overload fills.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) keeps Count out of property grids and designer property lists. It has
        ''' no effect on code that reads the property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' This counts every entry in Rows, including rows that were deleted but not yet
                ' accepted, because a deleted row stays in Rows until AcceptChanges. It is not the
                ' number of live records.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Being the Default property, the table can be indexed directly, as table(0), without
        ''' naming Item. The cast hands back the typed row, so callers reach its members without a
        ''' CType of their own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_Shz8perFudosanKazeiRow
            Get
                ' Valid indexes run from 0 to Count - 1; any other index throws
                ' IndexOutOfRangeException. The row at an index may be in the Deleted state, and
                ' reading its current field values then throws DeletedRowInaccessibleException.
                Return CType(Me.Rows(index),T_Shz8perFudosanKazeiRow)
            End Get
        End Property
        
        ''' <summary>
        ''' All four events share one handler type, so a single handler method can be attached to
        ''' any of them.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_Shz8perFudosanKazeiRowChanging As T_Shz8perFudosanKazeiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_Shz8perFudosanKazeiRowChanged As T_Shz8perFudosanKazeiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_Shz8perFudosanKazeiRowDeleting As T_Shz8perFudosanKazeiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T_Shz8perFudosanKazeiRowDeleted As T_Shz8perFudosanKazeiRowChangeEventHandler
        
        ''' <summary>
        ''' Use this overload when fields are set one by one after NewRow, for example to leave an
        ''' amount DBNull, which the filling overload cannot do.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddT_Shz8perFudosanKazeiRow(ByVal row As T_Shz8perFudosanKazeiRow)
            ' The row must come from this table's NewRow and must not already be in Rows. A row
            ' from another table, or one added a second time, makes Rows.Add throw an
            ' ArgumentException. The same key and constraint checks apply as in the overload
            ' below.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' This overload creates, fills and adds a row in one call. The amount parameters are
        ''' Decimal and LastUpdateTime is Date, both value types, so none of those columns can be
        ''' left DBNull through here. A caller with no figure passes 0, and Nothing passed to a
        ''' Decimal parameter also arrives as 0. Only the String parameters and RowVersion can carry
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddT_Shz8perFudosanKazeiRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal FudosanKazeiZeiTekiyoKbn As String,  _
                    ByVal FudosanKazei1A As Decimal,  _
                    ByVal FudosanKazei1B As Decimal,  _
                    ByVal FudosanKazei1C As Decimal,  _
                    ByVal FudosanKazei1D As Decimal,  _
                    ByVal FudosanKazei1E As Decimal,  _
                    ByVal FudosanKazei2A As Decimal,  _
                    ByVal FudosanKazei2B As Decimal,  _
                    ByVal FudosanKazei2C As Decimal,  _
                    ByVal FudosanKazei2D As Decimal,  _
                    ByVal FudosanKazei2E As Decimal,  _
                    ByVal FudosanKazeiName3 As String,  _
                    ByVal FudosanKazei3A As Decimal,  _
                    ByVal FudosanKazei3B As Decimal,  _
                    ByVal FudosanKazei3C As Decimal,  _
                    ByVal FudosanKazei3D As Decimal,  _
                    ByVal FudosanKazei3E As Decimal,  _
                    ByVal FudosanKazei4A As Decimal,  _
                    ByVal FudosanKazei4B As Decimal,  _
                    ByVal FudosanKazei4C As Decimal,  _
                    ByVal FudosanKazei4D As Decimal,  _
                    ByVal FudosanKazei4E As Decimal,  _
                    ByVal FudosanKazei5A As Decimal,  _
                    ByVal FudosanKazei5B As Decimal,  _
                    ByVal FudosanKazei5C As Decimal,  _
                    ByVal FudosanKazei5D As Decimal,  _
                    ByVal FudosanKazei5E As Decimal,  _
                    ByVal FudosanKazei6A As Decimal,  _
                    ByVal FudosanKazei6B As Decimal,  _
                    ByVal FudosanKazei7A As Decimal,  _
                    ByVal FudosanKazei7C As Decimal,  _
                    ByVal FudosanKazei7D As Decimal,  _
                    ByVal FudosanKazei7E As Decimal,  _
                    ByVal FudosanKazei8A As Decimal,  _
                    ByVal FudosanKazei8B As Decimal,  _
                    ByVal FudosanKazei9A As Decimal,  _
                    ByVal FudosanKazei9B As Decimal,  _
                    ByVal FudosanKazei10A As Decimal,  _
                    ByVal FudosanKazei10B As Decimal,  _
                    ByVal FudosanKazei10C As Decimal,  _
                    ByVal FudosanKazei10D As Decimal,  _
                    ByVal FudosanKazei10E As Decimal,  _
                    ByVal FudosanKazei11A As Decimal,  _
                    ByVal FudosanKazei11B As Decimal,  _
                    ByVal FudosanKazei11C As Decimal,  _
                    ByVal FudosanKazei11D As Decimal,  _
                    ByVal FudosanKazei11E As Decimal,  _
                    ByVal FudosanKazeiName12 As String,  _
                    ByVal FudosanKazei12A As Decimal,  _
                    ByVal FudosanKazei12B As Decimal,  _
                    ByVal FudosanKazei12C As Decimal,  _
                    ByVal FudosanKazei12D As Decimal,  _
                    ByVal FudosanKazei12E As Decimal,  _
                    ByVal FudosanKazei13A As Decimal,  _
                    ByVal FudosanKazei13B As Decimal,  _
                    ByVal FudosanKazei13C As Decimal,  _
                    ByVal FudosanKazei13D As Decimal,  _
                    ByVal FudosanKazei13E As Decimal,  _
                    ByVal FudosanKazei14A As Decimal,  _
                    ByVal FudosanKazei14B As Decimal,  _
                    ByVal FudosanKazei14C As Decimal,  _
                    ByVal FudosanKazei14D As Decimal,  _
                    ByVal FudosanKazei14E As Decimal,  _
                    ByVal FudosanKazei15A As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As T_Shz8perFudosanKazeiRow
            ' NewRow gives a detached row that carries this table's schema and column defaults.
            ' Count and FindByJimushoIDNaibuID do not see it until the Rows.Add below.
            Dim rowT_Shz8perFudosanKazeiRow As T_Shz8perFudosanKazeiRow = CType(Me.NewRow,T_Shz8perFudosanKazeiRow)
            ' The values are assigned by position, not by name, so this list must follow the
            ' table's column order exactly. That is 69 entries: JimushoID, NaibuID and
            ' FudosanKazeiZeiTekiyoKbn, then the amount groups, then RowVersion, LastUpdateUserID
            ' and LastUpdateTime. Group 7 runs 7A, 7C, 7D, 7E with no 7B, and groups 6, 8 and 9
            ' have only A and B. An entry added or dropped anywhere shifts every later value one
            ' column over. If each shifted value still converts to its new column's type, nothing
            ' fails and the amounts simply land in the wrong columns.
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, FudosanKazeiZeiTekiyoKbn, FudosanKazei1A, FudosanKazei1B, FudosanKazei1C, FudosanKazei1D, FudosanKazei1E, FudosanKazei2A, FudosanKazei2B, FudosanKazei2C, FudosanKazei2D, FudosanKazei2E, FudosanKazeiName3, FudosanKazei3A, FudosanKazei3B, FudosanKazei3C, FudosanKazei3D, FudosanKazei3E, FudosanKazei4A, FudosanKazei4B, FudosanKazei4C, FudosanKazei4D, FudosanKazei4E, FudosanKazei5A, FudosanKazei5B, FudosanKazei5C, FudosanKazei5D, FudosanKazei5E, FudosanKazei6A, FudosanKazei6B, FudosanKazei7A, FudosanKazei7C, FudosanKazei7D, FudosanKazei7E, FudosanKazei8A, FudosanKazei8B, FudosanKazei9A, FudosanKazei9B, FudosanKazei10A, FudosanKazei10B, FudosanKazei10C, FudosanKazei10D, FudosanKazei10E, FudosanKazei11A, FudosanKazei11B, FudosanKazei11C, FudosanKazei11D, FudosanKazei11E, FudosanKazeiName12, FudosanKazei12A, FudosanKazei12B, FudosanKazei12C, FudosanKazei12D, FudosanKazei12E, FudosanKazei13A, FudosanKazei13B, FudosanKazei13C, FudosanKazei13D, FudosanKazei13E, FudosanKazei14A, FudosanKazei14B, FudosanKazei14C, FudosanKazei14D, FudosanKazei14E, FudosanKazei15A, RowVersion, LastUpdateUserID, LastUpdateTime}
            ' Setting ItemArray converts each value to its column's data type. A value that cannot
            ' be converted, or an array longer than the table's column count, makes this throw.
            ' The row has not been added yet at that point, so the table is left unchanged.
            rowT_Shz8perFudosanKazeiRow.ItemArray = columnValuesArray
            ' Rows.Add checks the table's constraints. A row whose primary key values match an
            ' existing row's is rejected with a ConstraintException, so the caller gets no row
            ' back and nothing is added.
            Me.Rows.Add(rowT_Shz8perFudosanKazeiRow)
            ' The returned object is the same row that now sits in Rows, in the Added state until
            ' AcceptChanges. Changes made through this reference change the table's row directly.
            Return rowT_Shz8perFudosanKazeiRow
        End Function
        
        ''' <summary>
        ''' The lookup goes through the primary key index of Rows rather than walking Count rows one
        ''' by one. For example, FindByJimushoIDNaibuID(id, 5) returns the row whose JimushoID
        ''' equals id and whose NaibuID is 5, or Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As T_Shz8perFudosanKazeiRow
            ' Rows.Find matches the two values against the primary key columns in key order,
            ' office before record. The key must therefore have exactly these two columns; a
            ' different count makes Find throw an ArgumentException. A table with no primary key
            ' makes it throw MissingPrimaryKeyException. When no row matches, Find returns Nothing
            ' and the CType passes Nothing through, so callers must test the result before using
            ' it.
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),T_Shz8perFudosanKazeiRow)
        End Function
        
        ''' <summary>
        ''' The table returned here is not part of any DataSet. It stands alone until a caller adds
        ''' it to one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone copies the schema but no rows, and builds the new table through
            ' CreateInstance. That is why the result can be cast back to this class.
            Dim cln As T_Shz8perFudosanKazeiDataTable = CType(MyBase.Clone,T_Shz8perFudosanKazeiDataTable)
            ' The clone holds its own copies of the columns, so its column fields are looked up
            ' again by name here. Without this call the clone's ...Column properties would not
            ' return the clone's own columns.
            cln.InitVars
            ' Rows added to the clone use the clone's columns. Index them with the clone's
            ' ...Column properties, not the original table's, or the row indexer throws an
            ' ArgumentException.
            Return cln
        End Function
        
        ''' <summary>
        ''' Protected Overrides: DataTable's own copying code and subclasses reach it, ordinary
        ''' callers do not. It returns a new table with no rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' DataTable.Clone builds its copy through this method. Returning a plain DataTable
            ' here would make the CType in Clone fail with an InvalidCastException.
            Return New T_Shz8perFudosanKazeiDataTable()
        End Function
        
        ''' <summary>
        ''' Friend scope lets any code in this assembly call it, not only this class. Running it
        ''' again is harmless, because each statement just looks a column up and overwrites one
        ''' field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Each field is found by column name. DataColumnCollection returns Nothing for a name
            ' it does not hold, so renaming a column in the schema without changing its string
            ' here leaves that field Nothing, and its ...Column property with it. Nothing fails at
            ' this point; the error only shows up where the column is used. Call this only after
            ' the columns exist, as Clone does.
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            ' The two key columns that Rows.Find matches, JimushoID first and NaibuID second, are
            ' bound first.
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnFudosanKazeiZeiTekiyoKbn = MyBase.Columns("FudosanKazeiZeiTekiyoKbn")
            Me.columnFudosanKazei1A = MyBase.Columns("FudosanKazei1A")
            Me.columnFudosanKazei1B = MyBase.Columns("FudosanKazei1B")
            Me.columnFudosanKazei1C = MyBase.Columns("FudosanKazei1C")
            Me.columnFudosanKazei1D = MyBase.Columns("FudosanKazei1D")
            Me.columnFudosanKazei1E = MyBase.Columns("FudosanKazei1E")
            Me.columnFudosanKazei2A = MyBase.Columns("FudosanKazei2A")
            Me.columnFudosanKazei2B = MyBase.Columns("FudosanKazei2B")
            Me.columnFudosanKazei2C = MyBase.Columns("FudosanKazei2C")
            Me.columnFudosanKazei2D = MyBase.Columns("FudosanKazei2D")
            Me.columnFudosanKazei2E = MyBase.Columns("FudosanKazei2E")
            ' FudosanKazeiName3 breaks the FudosanKazeiNX naming pattern of the amounts around it.
            ' Its string here must change with any rename, just like the rest.
            Me.columnFudosanKazeiName3 = MyBase.Columns("FudosanKazeiName3")
            Me.columnFudosanKazei3A = MyBase.Columns("FudosanKazei3A")
            Me.columnFudosanKazei3B = MyBase.Columns("FudosanKazei3B")
            Me.columnFudosanKazei3C = MyBase.Columns("FudosanKazei3C")
            Me.columnFudosanKazei3D = MyBase.Columns("FudosanKazei3D")
            Me.columnFudosanKazei3E = MyBase.Columns("FudosanKazei3E")
            Me.columnFudosanKazei4A = MyBase.Columns("FudosanKazei4A")
            Me.columnFudosanKazei4B = MyBase.Columns("FudosanKazei4B")
            Me.columnFudosanKazei4C = MyBase.Columns("FudosanKazei4C")
            Me.columnFudosanKazei4D = MyBase.Columns("FudosanKazei4D")
            Me.columnFudosanKazei4E = MyBase.Columns("FudosanKazei4E")
            Me.columnFudosanKazei5A = MyBase.Columns("FudosanKazei5A")
            Me.columnFudosanKazei5B = MyBase.Columns("FudosanKazei5B")
            Me.columnFudosanKazei5C = MyBase.Columns("FudosanKazei5C")
            Me.columnFudosanKazei5D = MyBase.Columns("FudosanKazei5D")
            Me.columnFudosanKazei5E = MyBase.Columns("FudosanKazei5E")
            ' Group 6 has only the A and B lookups, matching its two fields.
            Me.columnFudosanKazei6A = MyBase.Columns("FudosanKazei6A")
            Me.columnFudosanKazei6B = MyBase.Columns("FudosanKazei6B")
            ' Group 7 has four lookups: 7A, then straight to 7C, 7D and 7E. There is no 7B lookup
            ' because there is no 7B field to assign.
            Me.columnFudosanKazei7A = MyBase.Columns("FudosanKazei7A")
            Me.columnFudosanKazei7C = MyBase.Columns("FudosanKazei7C")
            Me.columnFudosanKazei7D = MyBase.Columns("FudosanKazei7D")
            Me.columnFudosanKazei7E = MyBase.Columns("FudosanKazei7E")
            ' Groups 8 and 9 also stop at B, which makes four lookups across the two groups.
            Me.columnFudosanKazei8A = MyBase.Columns("FudosanKazei8A")
            Me.columnFudosanKazei8B = MyBase.Columns("FudosanKazei8B")
            Me.columnFudosanKazei9A = MyBase.Columns("FudosanKazei9A")
            Me.columnFudosanKazei9B = MyBase.Columns("FudosanKazei9B")
            Me.columnFudosanKazei10A = MyBase.Columns("FudosanKazei10A")
            Me.columnFudosanKazei10B = MyBase.Columns("FudosanKazei10B")
            Me.columnFudosanKazei10C = MyBase.Columns("FudosanKazei10C")
            Me.columnFudosanKazei10D = MyBase.Columns("FudosanKazei10D")
            Me.columnFudosanKazei10E = MyBase.Columns("FudosanKazei10E")
            Me.columnFudosanKazei11A = MyBase.Columns("FudosanKazei11A")
            Me.columnFudosanKazei11B = MyBase.Columns("FudosanKazei11B")
            Me.columnFudosanKazei11C = MyBase.Columns("FudosanKazei11C")
            Me.columnFudosanKazei11D = MyBase.Columns("FudosanKazei11D")
            Me.columnFudosanKazei11E = MyBase.Columns("FudosanKazei11E")
            ' The second String column among the amounts is looked up between groups 11 and 12, in
            ' the same place it takes in the value list.
            Me.columnFudosanKazeiName12 = MyBase.Columns("FudosanKazeiName12")
            Me.columnFudosanKazei12A = MyBase.Columns("FudosanKazei12A")
            Me.columnFudosanKazei12B = MyBase.Columns("FudosanKazei12B")
            Me.columnFudosanKazei12C = MyBase.Columns("FudosanKazei12C")
            Me.columnFudosanKazei12D = MyBase.Columns("FudosanKazei12D")
            Me.columnFudosanKazei12E = MyBase.Columns("FudosanKazei12E")
            Me.columnFudosanKazei13A = MyBase.Columns("FudosanKazei13A")
            Me.columnFudosanKazei13B = MyBase.Columns("FudosanKazei13B")
            Me.columnFudosanKazei13C = MyBase.Columns("FudosanKazei13C")
            Me.columnFudosanKazei13D = MyBase.Columns("FudosanKazei13D")
            Me.columnFudosanKazei13E = MyBase.Columns("FudosanKazei13E")
            Me.columnFudosanKazei14A = MyBase.Columns("FudosanKazei14A")
            Me.columnFudosanKazei14B = MyBase.Columns("FudosanKazei14B")
            Me.columnFudosanKazei14C = MyBase.Columns("FudosanKazei14C")
            Me.columnFudosanKazei14D = MyBase.Columns("FudosanKazei14D")
            Me.columnFudosanKazei14E = MyBase.Columns("FudosanKazei14E")
            ' 15A is looked up alone, without B to E, matching its single field.
            Me.columnFudosanKazei15A = MyBase.Columns("FudosanKazei15A")
            ' The last three lookups bind the columns that follow all the amounts: the RowVersion
            ' column, set from a Byte array, and the two LastUpdate columns.
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            ' After this line every field either holds a column of this table or is Nothing. None
            ' of these lookups throws, so InitVars itself always completes.
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
    End Class
    
End Class
