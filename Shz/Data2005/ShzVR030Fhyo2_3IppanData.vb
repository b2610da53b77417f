' Defines the schema and typed-row handling for one DataTable nested in a typed DataSet. Each row
' is keyed by a JimushoID string plus a NaibuID integer and holds decimal amounts named by group
' number 1 to 26 with A, B or C suffixes, Boolean Kbn columns beside some of them, a
' KazeiUriageRate pair and three audit columns. InitClass creates and adds all 79 columns, the
' composite primary key and case-sensitive comparison; InitVars instead rebinds the column fields
' by name to columns the table already holds. NewRowFromBuilder and GetRowType make the base
' DataTable produce and store T_ShzVR030Fhyo2_3IppanRow objects, which is what lets the cast in
' NewT_ShzVR030Fhyo2_3IppanRow hold. OnRowChanged passes each base row-change notification on as a
' typed event with the same action.
Partial Public Class ShzVR030Fhyo2_3IppanData
    Inherits Global.System.Data.DataSet

    Partial Public Class T_ShzVR030Fhyo2_3IppanDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ShzVR030Fhyo2_3IppanRow)

        ''' <summary>
        ''' Returns a fresh, empty instance of this same typed table. The base DataTable calls this
        ''' override when it needs a new table of the same kind, as Clone and Copy do, so those
        ''' copies stay T_ShzVR030Fhyo2_3IppanDataTable rather than a plain DataTable. The
        ''' DebuggerNonUserCode attribute on this and the other members makes the debugger step over
        ''' them when Just My Code is on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' No rows or column fields of this table are passed to the new instance here; whatever
            ' the copy receives comes from the base class after this returns.
            Return New T_ShzVR030Fhyo2_3IppanDataTable()
        End Function

        ''' <summary>
        ''' Points each column field at the column of the same name already in MyBase.Columns,
        ''' without creating or adding anything, so it suits a table whose columns exist but whose
        ''' fields are not yet set. The DataColumnCollection name indexer returns Nothing for a name
        ''' it does not hold, so a column absent from the table leaves its field Nothing, and the
        ''' problem shows only later when code uses that field. Friend scope limits callers to this
        ''' assembly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            ' Key columns come first. Every field set here needs a matching column created in
            ' InitClass, and a column added in one place but not the other leaves a field Nothing
            ' or a column reachable only by name.
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            ' The 1A, 1B and 1C group: the A and B amounts are each followed by a Boolean Kbn
            ' partner, while the C amount has none.
            Me.columnFhyo2_3Kingaku1A = MyBase.Columns("Fhyo2_3Kingaku1A")
            Me.columnFhyo2_3Kingaku1AKbn = MyBase.Columns("Fhyo2_3Kingaku1AKbn")
            Me.columnFhyo2_3Kingaku1B = MyBase.Columns("Fhyo2_3Kingaku1B")
            Me.columnFhyo2_3Kingaku1BKbn = MyBase.Columns("Fhyo2_3Kingaku1BKbn")
            Me.columnFhyo2_3Kingaku1C = MyBase.Columns("Fhyo2_3Kingaku1C")
            ' The 2C to 7C amounts exist only in the C variant, with no A, B or Kbn columns beside
            ' them.
            Me.columnFhyo2_3Kingaku2C = MyBase.Columns("Fhyo2_3Kingaku2C")
            Me.columnFhyo2_3Kingaku3C = MyBase.Columns("Fhyo2_3Kingaku3C")
            Me.columnFhyo2_3Kingaku4C = MyBase.Columns("Fhyo2_3Kingaku4C")
            Me.columnFhyo2_3Kingaku5C = MyBase.Columns("Fhyo2_3Kingaku5C")
            Me.columnFhyo2_3Kingaku6C = MyBase.Columns("Fhyo2_3Kingaku6C")
            Me.columnFhyo2_3Kingaku7C = MyBase.Columns("Fhyo2_3Kingaku7C")
            ' The rate and its Kbn flag sit between the 7C and 9A amounts, in the same place they
            ' take in InitClass.
            Me.columnKazeiUriageRate = MyBase.Columns("KazeiUriageRate")
            Me.columnKazeiUriageRateKbn = MyBase.Columns("KazeiUriageRateKbn")
            ' Groups 9 and 10 repeat the shape of group 1: A and B each with a Kbn flag, then C.
            Me.columnFhyo2_3Kingaku9A = MyBase.Columns("Fhyo2_3Kingaku9A")
            Me.columnFhyo2_3Kingaku9AKbn = MyBase.Columns("Fhyo2_3Kingaku9AKbn")
            Me.columnFhyo2_3Kingaku9B = MyBase.Columns("Fhyo2_3Kingaku9B")
            Me.columnFhyo2_3Kingaku9BKbn = MyBase.Columns("Fhyo2_3Kingaku9BKbn")
            Me.columnFhyo2_3Kingaku9C = MyBase.Columns("Fhyo2_3Kingaku9C")
            Me.columnFhyo2_3Kingaku10A = MyBase.Columns("Fhyo2_3Kingaku10A")
            Me.columnFhyo2_3Kingaku10AKbn = MyBase.Columns("Fhyo2_3Kingaku10AKbn")
            Me.columnFhyo2_3Kingaku10B = MyBase.Columns("Fhyo2_3Kingaku10B")
            Me.columnFhyo2_3Kingaku10BKbn = MyBase.Columns("Fhyo2_3Kingaku10BKbn")
            Me.columnFhyo2_3Kingaku10C = MyBase.Columns("Fhyo2_3Kingaku10C")
            ' Group 11 has only B and C; group 12 has B with a Kbn flag, then C.
            Me.columnFhyo2_3Kingaku11B = MyBase.Columns("Fhyo2_3Kingaku11B")
            Me.columnFhyo2_3Kingaku11C = MyBase.Columns("Fhyo2_3Kingaku11C")
            Me.columnFhyo2_3Kingaku12B = MyBase.Columns("Fhyo2_3Kingaku12B")
            Me.columnFhyo2_3Kingaku12BKbn = MyBase.Columns("Fhyo2_3Kingaku12BKbn")
            Me.columnFhyo2_3Kingaku12C = MyBase.Columns("Fhyo2_3Kingaku12C")
            ' Groups 13 through 23 are plain A, B, C triples with no flag columns.
            Me.columnFhyo2_3Kingaku13A = MyBase.Columns("Fhyo2_3Kingaku13A")
            Me.columnFhyo2_3Kingaku13B = MyBase.Columns("Fhyo2_3Kingaku13B")
            Me.columnFhyo2_3Kingaku13C = MyBase.Columns("Fhyo2_3Kingaku13C")
            Me.columnFhyo2_3Kingaku14A = MyBase.Columns("Fhyo2_3Kingaku14A")
            Me.columnFhyo2_3Kingaku14B = MyBase.Columns("Fhyo2_3Kingaku14B")
            Me.columnFhyo2_3Kingaku14C = MyBase.Columns("Fhyo2_3Kingaku14C")
            Me.columnFhyo2_3Kingaku15A = MyBase.Columns("Fhyo2_3Kingaku15A")
            Me.columnFhyo2_3Kingaku15B = MyBase.Columns("Fhyo2_3Kingaku15B")
            Me.columnFhyo2_3Kingaku15C = MyBase.Columns("Fhyo2_3Kingaku15C")
            Me.columnFhyo2_3Kingaku16A = MyBase.Columns("Fhyo2_3Kingaku16A")
            Me.columnFhyo2_3Kingaku16B = MyBase.Columns("Fhyo2_3Kingaku16B")
            Me.columnFhyo2_3Kingaku16C = MyBase.Columns("Fhyo2_3Kingaku16C")
            Me.columnFhyo2_3Kingaku17A = MyBase.Columns("Fhyo2_3Kingaku17A")
            Me.columnFhyo2_3Kingaku17B = MyBase.Columns("Fhyo2_3Kingaku17B")
            Me.columnFhyo2_3Kingaku17C = MyBase.Columns("Fhyo2_3Kingaku17C")
            Me.columnFhyo2_3Kingaku18A = MyBase.Columns("Fhyo2_3Kingaku18A")
            Me.columnFhyo2_3Kingaku18B = MyBase.Columns("Fhyo2_3Kingaku18B")
            Me.columnFhyo2_3Kingaku18C = MyBase.Columns("Fhyo2_3Kingaku18C")
            Me.columnFhyo2_3Kingaku19A = MyBase.Columns("Fhyo2_3Kingaku19A")
            Me.columnFhyo2_3Kingaku19B = MyBase.Columns("Fhyo2_3Kingaku19B")
            Me.columnFhyo2_3Kingaku19C = MyBase.Columns("Fhyo2_3Kingaku19C")
            Me.columnFhyo2_3Kingaku20A = MyBase.Columns("Fhyo2_3Kingaku20A")
            Me.columnFhyo2_3Kingaku20B = MyBase.Columns("Fhyo2_3Kingaku20B")
            Me.columnFhyo2_3Kingaku20C = MyBase.Columns("Fhyo2_3Kingaku20C")
            Me.columnFhyo2_3Kingaku21A = MyBase.Columns("Fhyo2_3Kingaku21A")
            Me.columnFhyo2_3Kingaku21B = MyBase.Columns("Fhyo2_3Kingaku21B")
            Me.columnFhyo2_3Kingaku21C = MyBase.Columns("Fhyo2_3Kingaku21C")
            Me.columnFhyo2_3Kingaku22A = MyBase.Columns("Fhyo2_3Kingaku22A")
            Me.columnFhyo2_3Kingaku22B = MyBase.Columns("Fhyo2_3Kingaku22B")
            Me.columnFhyo2_3Kingaku22C = MyBase.Columns("Fhyo2_3Kingaku22C")
            Me.columnFhyo2_3Kingaku23A = MyBase.Columns("Fhyo2_3Kingaku23A")
            Me.columnFhyo2_3Kingaku23B = MyBase.Columns("Fhyo2_3Kingaku23B")
            Me.columnFhyo2_3Kingaku23C = MyBase.Columns("Fhyo2_3Kingaku23C")
            ' Groups 24 and 25 again carry Kbn flags on A and B; group 26 goes back to a plain
            ' triple.
            Me.columnFhyo2_3Kingaku24A = MyBase.Columns("Fhyo2_3Kingaku24A")
            Me.columnFhyo2_3Kingaku24AKbn = MyBase.Columns("Fhyo2_3Kingaku24AKbn")
            Me.columnFhyo2_3Kingaku24B = MyBase.Columns("Fhyo2_3Kingaku24B")
            Me.columnFhyo2_3Kingaku24BKbn = MyBase.Columns("Fhyo2_3Kingaku24BKbn")
            Me.columnFhyo2_3Kingaku24C = MyBase.Columns("Fhyo2_3Kingaku24C")
            Me.columnFhyo2_3Kingaku25A = MyBase.Columns("Fhyo2_3Kingaku25A")
            Me.columnFhyo2_3Kingaku25AKbn = MyBase.Columns("Fhyo2_3Kingaku25AKbn")
            Me.columnFhyo2_3Kingaku25B = MyBase.Columns("Fhyo2_3Kingaku25B")
            Me.columnFhyo2_3Kingaku25BKbn = MyBase.Columns("Fhyo2_3Kingaku25BKbn")
            Me.columnFhyo2_3Kingaku25C = MyBase.Columns("Fhyo2_3Kingaku25C")
            Me.columnFhyo2_3Kingaku26A = MyBase.Columns("Fhyo2_3Kingaku26A")
            Me.columnFhyo2_3Kingaku26B = MyBase.Columns("Fhyo2_3Kingaku26B")
            Me.columnFhyo2_3Kingaku26C = MyBase.Columns("Fhyo2_3Kingaku26C")
            ' Audit columns close the list: RowVersion, the user ID string and the update time.
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub

        ''' <summary>
        ''' Builds the whole schema from nothing. Each DataColumn is created with its CLR type,
        ''' assigned to its field and added to the table in one step, so afterwards the fields and
        ''' MyBase.Columns agree. The key constraint and the column and table settings follow.
        ''' Running it on a table that already holds these names would fail, because a
        ''' DataColumnCollection rejects a second column with the same name by throwing
        ''' DuplicateNameException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            ' Add order fixes each column's ordinal, which positional access such as ItemArray or
            ' LoadDataRow with an object array relies on: JimushoID is 0, NaibuID 1,
            ' Fhyo2_3Kingaku1A 2, KazeiUriageRate 13, and so on up to LastUpdateTime at 78.
            ' Inserting a column anywhere shifts every later ordinal by one. The Nothing argument
            ' means no expression, so every column stores values rather than computing them, and
            ' MappingType.Element writes each one as a child element in XML.
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJimushoID)
            ' Integer half of the composite key that is set up after all the columns.
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaibuID)
            ' Amount columns get no default value and, unlike the two key columns, allow DBNull. A
            ' new row therefore starts with every amount null rather than zero, and code that
            ' reads an amount must allow for DBNull.
            Me.columnFhyo2_3Kingaku1A = New Global.System.Data.DataColumn("Fhyo2_3Kingaku1A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku1A)
            ' Boolean Kbn columns also start as DBNull, which is neither True nor False until a
            ' value is set.
            Me.columnFhyo2_3Kingaku1AKbn = New Global.System.Data.DataColumn("Fhyo2_3Kingaku1AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku1AKbn)
            Me.columnFhyo2_3Kingaku1B = New Global.System.Data.DataColumn("Fhyo2_3Kingaku1B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku1B)
            Me.columnFhyo2_3Kingaku1BKbn = New Global.System.Data.DataColumn("Fhyo2_3Kingaku1BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku1BKbn)
            Me.columnFhyo2_3Kingaku1C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku1C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku1C)
            Me.columnFhyo2_3Kingaku2C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku2C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku2C)
            Me.columnFhyo2_3Kingaku3C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku3C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku3C)
            Me.columnFhyo2_3Kingaku4C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku4C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku4C)
            Me.columnFhyo2_3Kingaku5C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku5C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku5C)
            Me.columnFhyo2_3Kingaku6C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku6C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku6C)
            Me.columnFhyo2_3Kingaku7C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku7C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku7C)
            ' KazeiUriageRate is typed Decimal like the amounts, and nothing here limits its
            ' range.
            Me.columnKazeiUriageRate = New Global.System.Data.DataColumn("KazeiUriageRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageRate)
            Me.columnKazeiUriageRateKbn = New Global.System.Data.DataColumn("KazeiUriageRateKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKazeiUriageRateKbn)
            Me.columnFhyo2_3Kingaku9A = New Global.System.Data.DataColumn("Fhyo2_3Kingaku9A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku9A)
            Me.columnFhyo2_3Kingaku9AKbn = New Global.System.Data.DataColumn("Fhyo2_3Kingaku9AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku9AKbn)
            Me.columnFhyo2_3Kingaku9B = New Global.System.Data.DataColumn("Fhyo2_3Kingaku9B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku9B)
            Me.columnFhyo2_3Kingaku9BKbn = New Global.System.Data.DataColumn("Fhyo2_3Kingaku9BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku9BKbn)
            Me.columnFhyo2_3Kingaku9C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku9C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku9C)
            Me.columnFhyo2_3Kingaku10A = New Global.System.Data.DataColumn("Fhyo2_3Kingaku10A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku10A)
            Me.columnFhyo2_3Kingaku10AKbn = New Global.System.Data.DataColumn("Fhyo2_3Kingaku10AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku10AKbn)
            Me.columnFhyo2_3Kingaku10B = New Global.System.Data.DataColumn("Fhyo2_3Kingaku10B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku10B)
            Me.columnFhyo2_3Kingaku10BKbn = New Global.System.Data.DataColumn("Fhyo2_3Kingaku10BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku10BKbn)
            Me.columnFhyo2_3Kingaku10C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku10C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku10C)
            Me.columnFhyo2_3Kingaku11B = New Global.System.Data.DataColumn("Fhyo2_3Kingaku11B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku11B)
            Me.columnFhyo2_3Kingaku11C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku11C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku11C)
            Me.columnFhyo2_3Kingaku12B = New Global.System.Data.DataColumn("Fhyo2_3Kingaku12B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku12B)
            Me.columnFhyo2_3Kingaku12BKbn = New Global.System.Data.DataColumn("Fhyo2_3Kingaku12BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku12BKbn)
            Me.columnFhyo2_3Kingaku12C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku12C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku12C)
            Me.columnFhyo2_3Kingaku13A = New Global.System.Data.DataColumn("Fhyo2_3Kingaku13A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku13A)
            Me.columnFhyo2_3Kingaku13B = New Global.System.Data.DataColumn("Fhyo2_3Kingaku13B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku13B)
            Me.columnFhyo2_3Kingaku13C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku13C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku13C)
            Me.columnFhyo2_3Kingaku14A = New Global.System.Data.DataColumn("Fhyo2_3Kingaku14A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku14A)
            Me.columnFhyo2_3Kingaku14B = New Global.System.Data.DataColumn("Fhyo2_3Kingaku14B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku14B)
            Me.columnFhyo2_3Kingaku14C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku14C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku14C)
            Me.columnFhyo2_3Kingaku15A = New Global.System.Data.DataColumn("Fhyo2_3Kingaku15A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku15A)
            Me.columnFhyo2_3Kingaku15B = New Global.System.Data.DataColumn("Fhyo2_3Kingaku15B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku15B)
            Me.columnFhyo2_3Kingaku15C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku15C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku15C)
            Me.columnFhyo2_3Kingaku16A = New Global.System.Data.DataColumn("Fhyo2_3Kingaku16A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku16A)
            Me.columnFhyo2_3Kingaku16B = New Global.System.Data.DataColumn("Fhyo2_3Kingaku16B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku16B)
            Me.columnFhyo2_3Kingaku16C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku16C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku16C)
            Me.columnFhyo2_3Kingaku17A = New Global.System.Data.DataColumn("Fhyo2_3Kingaku17A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku17A)
            Me.columnFhyo2_3Kingaku17B = New Global.System.Data.DataColumn("Fhyo2_3Kingaku17B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku17B)
            Me.columnFhyo2_3Kingaku17C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku17C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku17C)
            Me.columnFhyo2_3Kingaku18A = New Global.System.Data.DataColumn("Fhyo2_3Kingaku18A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku18A)
            Me.columnFhyo2_3Kingaku18B = New Global.System.Data.DataColumn("Fhyo2_3Kingaku18B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku18B)
            Me.columnFhyo2_3Kingaku18C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku18C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku18C)
            Me.columnFhyo2_3Kingaku19A = New Global.System.Data.DataColumn("Fhyo2_3Kingaku19A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku19A)
            Me.columnFhyo2_3Kingaku19B = New Global.System.Data.DataColumn("Fhyo2_3Kingaku19B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku19B)
            Me.columnFhyo2_3Kingaku19C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku19C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku19C)
            Me.columnFhyo2_3Kingaku20A = New Global.System.Data.DataColumn("Fhyo2_3Kingaku20A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku20A)
            Me.columnFhyo2_3Kingaku20B = New Global.System.Data.DataColumn("Fhyo2_3Kingaku20B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku20B)
            Me.columnFhyo2_3Kingaku20C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku20C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku20C)
            Me.columnFhyo2_3Kingaku21A = New Global.System.Data.DataColumn("Fhyo2_3Kingaku21A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku21A)
            Me.columnFhyo2_3Kingaku21B = New Global.System.Data.DataColumn("Fhyo2_3Kingaku21B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku21B)
            Me.columnFhyo2_3Kingaku21C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku21C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku21C)
            Me.columnFhyo2_3Kingaku22A = New Global.System.Data.DataColumn("Fhyo2_3Kingaku22A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku22A)
            Me.columnFhyo2_3Kingaku22B = New Global.System.Data.DataColumn("Fhyo2_3Kingaku22B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku22B)
            Me.columnFhyo2_3Kingaku22C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku22C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku22C)
            Me.columnFhyo2_3Kingaku23A = New Global.System.Data.DataColumn("Fhyo2_3Kingaku23A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku23A)
            Me.columnFhyo2_3Kingaku23B = New Global.System.Data.DataColumn("Fhyo2_3Kingaku23B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku23B)
            Me.columnFhyo2_3Kingaku23C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku23C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku23C)
            Me.columnFhyo2_3Kingaku24A = New Global.System.Data.DataColumn("Fhyo2_3Kingaku24A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku24A)
            Me.columnFhyo2_3Kingaku24AKbn = New Global.System.Data.DataColumn("Fhyo2_3Kingaku24AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku24AKbn)
            Me.columnFhyo2_3Kingaku24B = New Global.System.Data.DataColumn("Fhyo2_3Kingaku24B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku24B)
            Me.columnFhyo2_3Kingaku24BKbn = New Global.System.Data.DataColumn("Fhyo2_3Kingaku24BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku24BKbn)
            Me.columnFhyo2_3Kingaku24C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku24C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku24C)
            Me.columnFhyo2_3Kingaku25A = New Global.System.Data.DataColumn("Fhyo2_3Kingaku25A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku25A)
            Me.columnFhyo2_3Kingaku25AKbn = New Global.System.Data.DataColumn("Fhyo2_3Kingaku25AKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku25AKbn)
            Me.columnFhyo2_3Kingaku25B = New Global.System.Data.DataColumn("Fhyo2_3Kingaku25B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku25B)
            Me.columnFhyo2_3Kingaku25BKbn = New Global.System.Data.DataColumn("Fhyo2_3Kingaku25BKbn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku25BKbn)
            Me.columnFhyo2_3Kingaku25C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku25C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku25C)
            Me.columnFhyo2_3Kingaku26A = New Global.System.Data.DataColumn("Fhyo2_3Kingaku26A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku26A)
            Me.columnFhyo2_3Kingaku26B = New Global.System.Data.DataColumn("Fhyo2_3Kingaku26B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku26B)
            Me.columnFhyo2_3Kingaku26C = New Global.System.Data.DataColumn("Fhyo2_3Kingaku26C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFhyo2_3Kingaku26C)
            ' RowVersion holds a Byte array. Nothing in this table fills or compares it, so its
            ' content comes only from whatever code sets the row's values.
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRowVersion)
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            ' Date is the Visual Basic name for System.DateTime.
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            ' The True argument makes this unique constraint the table's primary key over
            ' JimushoID plus NaibuID. Uniqueness applies to the pair: ("A1", 5) and ("A1", 6) can
            ' both exist, but adding a second ("A1", 5) row throws ConstraintException. Rows.Find
            ' on this table takes both values in that order.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, True))
            ' Both key parts reject DBNull, so a row needs JimushoID and NaibuID set before it is
            ' added to Rows; otherwise adding it throws NoNullAllowedException.
            Me.columnJimushoID.AllowDBNull = False
            Me.columnNaibuID.AllowDBNull = False
            ' Case-sensitive comparison applies to the string key: ("a1", 5) and ("A1", 5) count
            ' as different keys and can both be added. The same setting governs string comparisons
            ' in Select filters and sorting on this table.
            Me.CaseSensitive = True
        End Sub

        ''' <summary>
        ''' Creates a detached row with this table's schema. It does not join Rows until it is
        ''' passed to Rows.Add, and it needs both key values before that.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewT_ShzVR030Fhyo2_3IppanRow() As T_ShzVR030Fhyo2_3IppanRow
            ' NewRow goes through NewRowFromBuilder below, so the object is already a
            ' T_ShzVR030Fhyo2_3IppanRow and this cast only changes its static type. It would throw
            ' InvalidCastException only if that override returned a different row class.
            Return CType(Me.NewRow, T_ShzVR030Fhyo2_3IppanRow)
        End Function

        ''' <summary>
        ''' The base DataTable calls this override for each row it creates, so every row held in
        ''' this table is of the typed row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base class supplies the builder, and it is passed straight on to the row
            ' constructor. Outside code cannot construct a DataRowBuilder, so rows of this type
            ' can only be made through a table.
            Return New T_ShzVR030Fhyo2_3IppanRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row type to use when it allocates row arrays. Arrays it
        ''' builds, such as those returned by Select, therefore hold T_ShzVR030Fhyo2_3IppanRow at
        ''' run time and can be cast to that array type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T_ShzVR030Fhyo2_3IppanRow)
        End Function

        ''' <summary>
        ''' Called after a row changes in the way e.Action reports, such as being added, changed,
        ''' deleted, committed or rolled back.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Calling the base first keeps the ordinary RowChanged event firing and makes its
            ' handlers run before the typed event below. Dropping this call would silence
            ' RowChanged for every listener on the plain DataTable.
            MyBase.OnRowChanged(e)
            ' The row is cast back to the typed row class, which succeeds because
            ' NewRowFromBuilder creates every row as that class, and e.Action is passed on
            ' unchanged. RaiseEvent does nothing when no handler is attached.
            RaiseEvent T_ShzVR030Fhyo2_3IppanRowChanged(Me, New T_ShzVR030Fhyo2_3IppanRowChangeEvent(CType(e.Row, T_ShzVR030Fhyo2_3IppanRow), e.Action))
        End Sub

    End Class

End Class
