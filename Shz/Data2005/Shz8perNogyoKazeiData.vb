Option Strict Off
Option Explicit On

Partial Public Class Shz8perNogyoKazeiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_Shz8perNogyoKazeiDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_Shz8perNogyoKazeiRow)
        
        ''' <summary>
        ''' With Just My Code turned on, the debugger steps over this method instead of into it, so
        ''' a breakpoint has to be placed inside it to stop here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The order of the Columns.Add calls sets each column's ordinal. Row indexers that
            ' take a number, ItemArray and LoadDataRow all follow this order. If a column is
            ' inserted in the middle, every later ordinal shifts by one.
            Me.columnJimushoID = New Global.System.Data.DataColumn("JimushoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' The field is set before Columns.Add so that the same DataColumn object can be
            ' reached later in this method. The key constraint and the AllowDBNull and MaxLength
            ' lines near the end all act through this field, so each change lands on the column
            ' the table holds. JimushoID gets ordinal 0, so Row(0) reads it. Adding a second
            ' column under a name already in the collection raises DuplicateNameException, which
            ' would stop InitClass partway.
            MyBase.Columns.Add(Me.columnJimushoID)
            ' MappingType.Element means that, when written to XML, each column becomes a child
            ' element named exactly as given here. Renaming a column therefore changes the XML
            ' shape that older files were written with.
            Me.columnNaibuID = New Global.System.Data.DataColumn("NaibuID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' NaibuID takes ordinal 1, right after JimushoID. The two key columns therefore sit at
            ' the front of ItemArray in the order the key constraint lists them. An object array
            ' given to LoadDataRow must put the office ID first and this number second, as in
            ' {"A01", 7, ...}, followed by the remaining 145 values.
            MyBase.Columns.Add(Me.columnNaibuID)
            ' The third constructor argument, Nothing, is the column expression, and every column
            ' in this method passes it, so no column is computed from others. A total held in any
            ' of these columns is only what code stores there, and it does not follow a later
            ' change to the parts it came from.
            Me.columnNogyoKazeiZeiTekiyoKbn = New Global.System.Data.DataColumn("NogyoKazeiZeiTekiyoKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' The code column lands at ordinal 2, so the amount columns begin at ordinal 3. Its
            ' one-character limit is set further down, after the column has joined the table.
            ' Because the table is still empty at that point, no stored value can already be too
            ' long.
            MyBase.Columns.Add(Me.columnNogyoKazeiZeiTekiyoKbn)
            ' None of the amount columns sets a default or a non-null rule, so each new row starts
            ' with DBNull in every amount, not zero. Totals taken over these columns must treat
            ' DBNull as its own case.
            Me.columnNogyoKazei1A = New Global.System.Data.DataColumn("NogyoKazei1A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' NogyoKazei1A is ordinal 3 and 1E is ordinal 7. In a group that has all five letters
            ' A to E, the ordinals run in that letter order. Decimal keeps base-10 values, so an
            ' amount such as 1234.56 is stored exactly, without the binary rounding a Double would
            ' bring.
            MyBase.Columns.Add(Me.columnNogyoKazei1A)
            Me.columnNogyoKazei1B = New Global.System.Data.DataColumn("NogyoKazei1B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' 1B is ordinal 4. Decimal holds about 28 significant digits, with a range near plus
            ' or minus 7.9 times 10 to the 28th. Adding stored amounts in VB raises
            ' OverflowException only beyond that bound, far past the Int64 limit.
            MyBase.Columns.Add(Me.columnNogyoKazei1B)
            Me.columnNogyoKazei1C = New Global.System.Data.DataColumn("NogyoKazei1C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei1C)
            Me.columnNogyoKazei1D = New Global.System.Data.DataColumn("NogyoKazei1D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' 1D sits at ordinal 6. Group 1 takes five consecutive ordinals, 3 through 7, so a
            ' loop over the letters A to E can add 0 to 4 to the ordinal of 1A.
            MyBase.Columns.Add(Me.columnNogyoKazei1D)
            Me.columnNogyoKazei1E = New Global.System.Data.DataColumn("NogyoKazei1E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei1E)
            Me.columnNogyoKazei2KajiA = New Global.System.Data.DataColumn("NogyoKazei2KajiA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' 2KajiA is ordinal 8, and the next column, 2KajiC, is 9, because there is no B
            ' between them. Code that finds a letter by adding a fixed offset to the A column
            ' picks the wrong column in this group. For example, A plus 2 reaches 2KajiD at 10,
            ' not 2KajiC.
            MyBase.Columns.Add(Me.columnNogyoKazei2KajiA)
            ' The Kaji group has columns A, C, D and E, with no B column, while the Jigyo group
            ' below has all five, A to E. Loops over column letters must treat the two groups
            ' separately.
            Me.columnNogyoKazei2KajiC = New Global.System.Data.DataColumn("NogyoKazei2KajiC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' 2KajiC sits at ordinal 9, directly after 2KajiA. Its name carries both the group and
            ' the letter, so reaching it by name, as Row("NogyoKazei2KajiC"), does not depend on
            ' the ordinal shift that the missing B causes.
            MyBase.Columns.Add(Me.columnNogyoKazei2KajiC)
            Me.columnNogyoKazei2KajiD = New Global.System.Data.DataColumn("NogyoKazei2KajiD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei2KajiD)
            Me.columnNogyoKazei2KajiE = New Global.System.Data.DataColumn("NogyoKazei2KajiE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' 2KajiE is ordinal 11, which closes the Kaji group after four columns, 8 to 11.
            MyBase.Columns.Add(Me.columnNogyoKazei2KajiE)
            Me.columnNogyoKazei2JigyoA = New Global.System.Data.DataColumn("NogyoKazei2JigyoA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' 2JigyoA opens the five-letter Jigyo group at ordinal 12, and 2JigyoE ends it at 16.
            ' Both Kaji and Jigyo carry the number 2, so a name built only from a number and a
            ' letter, such as "NogyoKazei2A", matches neither. Row("NogyoKazei2A") raises
            ' ArgumentException, because no column has that name.
            MyBase.Columns.Add(Me.columnNogyoKazei2JigyoA)
            Me.columnNogyoKazei2JigyoB = New Global.System.Data.DataColumn("NogyoKazei2JigyoB", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei2JigyoB)
            ' Decimal keeps the scale it is given. The values 1.50 and 1.5 compare equal, but
            ' ToString gives "1.50" for one and "1.5" for the other. Text built from these amounts
            ' can therefore differ even when the amounts are equal.
            Me.columnNogyoKazei2JigyoC = New Global.System.Data.DataColumn("NogyoKazei2JigyoC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei2JigyoC)
            Me.columnNogyoKazei2JigyoD = New Global.System.Data.DataColumn("NogyoKazei2JigyoD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei2JigyoD)
            Me.columnNogyoKazei2JigyoE = New Global.System.Data.DataColumn("NogyoKazei2JigyoE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' 2JigyoE at 16 ends number 2, which spans nine columns in all, 8 to 16: four Kaji and
            ' five Jigyo.
            MyBase.Columns.Add(Me.columnNogyoKazei2JigyoE)
            Me.columnNogyoKazei3A = New Global.System.Data.DataColumn("NogyoKazei3A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' 3A is ordinal 17. Group 3 is a full A-to-E set at 17 to 21, so after the split at
            ' number 2 the plain number-and-letter name pattern works again.
            MyBase.Columns.Add(Me.columnNogyoKazei3A)
            Me.columnNogyoKazei3B = New Global.System.Data.DataColumn("NogyoKazei3B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei3B)
            Me.columnNogyoKazei3C = New Global.System.Data.DataColumn("NogyoKazei3C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei3C)
            Me.columnNogyoKazei3D = New Global.System.Data.DataColumn("NogyoKazei3D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei3D)
            Me.columnNogyoKazei3E = New Global.System.Data.DataColumn("NogyoKazei3E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei3E)
            ' The Misei group has only columns C, D and E, with no A or B column.
            Me.columnNogyoKazeiMiseiC = New Global.System.Data.DataColumn("NogyoKazeiMiseiC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' MiseiC is ordinal 22, and MiseiD and MiseiE follow at 23 and 24. Misei carries no
            ' number in its name. A loop that builds names from the numbers 1 to 36 therefore
            ' never reaches these three columns, and they must be named directly.
            MyBase.Columns.Add(Me.columnNogyoKazeiMiseiC)
            Me.columnNogyoKazeiMiseiD = New Global.System.Data.DataColumn("NogyoKazeiMiseiD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazeiMiseiD)
            Me.columnNogyoKazeiMiseiE = New Global.System.Data.DataColumn("NogyoKazeiMiseiE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazeiMiseiE)
            Me.columnNogyoKazei4A = New Global.System.Data.DataColumn("NogyoKazei4A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' 4A is at ordinal 25. Reading the columns by ordinal gives 3E, MiseiC, MiseiD, MiseiE
            ' and then 4A, so the Misei group sits between groups 3 and 4.
            MyBase.Columns.Add(Me.columnNogyoKazei4A)
            Me.columnNogyoKazei4B = New Global.System.Data.DataColumn("NogyoKazei4B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei4B)
            Me.columnNogyoKazei4C = New Global.System.Data.DataColumn("NogyoKazei4C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei4C)
            Me.columnNogyoKazei4D = New Global.System.Data.DataColumn("NogyoKazei4D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei4D)
            Me.columnNogyoKazei4E = New Global.System.Data.DataColumn("NogyoKazei4E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei4E)
            Me.columnNogyoKazei5A = New Global.System.Data.DataColumn("NogyoKazei5A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' 5A, 6A and 7A, at ordinals 30, 31 and 32, each stand alone with only an A column.
            ' Row("NogyoKazei5B") raises ArgumentException, because that name is not in the table.
            MyBase.Columns.Add(Me.columnNogyoKazei5A)
            Me.columnNogyoKazei6A = New Global.System.Data.DataColumn("NogyoKazei6A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei6A)
            Me.columnNogyoKazei7A = New Global.System.Data.DataColumn("NogyoKazei7A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei7A)
            Me.columnNogyoKazei8A = New Global.System.Data.DataColumn("NogyoKazei8A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' 8A at ordinal 33 starts groups 8 to 12, each with all five letters, at ordinals 33
            ' to 57. In this run the ordinal is 33 + 5 × (n − 8) plus the letter's offset from A.
            ' For 10C that is 33 + 10 + 2 = 45.
            MyBase.Columns.Add(Me.columnNogyoKazei8A)
            Me.columnNogyoKazei8B = New Global.System.Data.DataColumn("NogyoKazei8B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei8B)
            Me.columnNogyoKazei8C = New Global.System.Data.DataColumn("NogyoKazei8C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei8C)
            Me.columnNogyoKazei8D = New Global.System.Data.DataColumn("NogyoKazei8D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei8D)
            Me.columnNogyoKazei8E = New Global.System.Data.DataColumn("NogyoKazei8E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei8E)
            Me.columnNogyoKazei9A = New Global.System.Data.DataColumn("NogyoKazei9A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei9A)
            Me.columnNogyoKazei9B = New Global.System.Data.DataColumn("NogyoKazei9B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei9B)
            Me.columnNogyoKazei9C = New Global.System.Data.DataColumn("NogyoKazei9C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei9C)
            Me.columnNogyoKazei9D = New Global.System.Data.DataColumn("NogyoKazei9D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei9D)
            Me.columnNogyoKazei9E = New Global.System.Data.DataColumn("NogyoKazei9E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei9E)
            Me.columnNogyoKazei10A = New Global.System.Data.DataColumn("NogyoKazei10A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' 10A sits at ordinal 43, which matches the formula above: 33 + 5 × 2 + 0.
            MyBase.Columns.Add(Me.columnNogyoKazei10A)
            Me.columnNogyoKazei10B = New Global.System.Data.DataColumn("NogyoKazei10B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei10B)
            Me.columnNogyoKazei10C = New Global.System.Data.DataColumn("NogyoKazei10C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei10C)
            Me.columnNogyoKazei10D = New Global.System.Data.DataColumn("NogyoKazei10D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei10D)
            Me.columnNogyoKazei10E = New Global.System.Data.DataColumn("NogyoKazei10E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei10E)
            Me.columnNogyoKazei11A = New Global.System.Data.DataColumn("NogyoKazei11A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' 11A is at 48, which is 33 + 15. Group 11 ends with 11E at 52.
            MyBase.Columns.Add(Me.columnNogyoKazei11A)
            Me.columnNogyoKazei11B = New Global.System.Data.DataColumn("NogyoKazei11B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei11B)
            Me.columnNogyoKazei11C = New Global.System.Data.DataColumn("NogyoKazei11C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei11C)
            Me.columnNogyoKazei11D = New Global.System.Data.DataColumn("NogyoKazei11D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei11D)
            Me.columnNogyoKazei11E = New Global.System.Data.DataColumn("NogyoKazei11E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei11E)
            Me.columnNogyoKazei12A = New Global.System.Data.DataColumn("NogyoKazei12A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' 12A is ordinal 53. 12E, at 57, is the last column that the five-letter formula
            ' starting at 8A covers.
            MyBase.Columns.Add(Me.columnNogyoKazei12A)
            Me.columnNogyoKazei12B = New Global.System.Data.DataColumn("NogyoKazei12B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei12B)
            Me.columnNogyoKazei12C = New Global.System.Data.DataColumn("NogyoKazei12C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei12C)
            Me.columnNogyoKazei12D = New Global.System.Data.DataColumn("NogyoKazei12D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei12D)
            Me.columnNogyoKazei12E = New Global.System.Data.DataColumn("NogyoKazei12E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei12E)
            Me.columnNogyoKazei13A = New Global.System.Data.DataColumn("NogyoKazei13A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' 13A is ordinal 58 and 13C is 59. Groups 13, 14, 15, 16 and 18 each have A, C, D and
            ' E with no B, like the Kaji group. The formula used for groups 8 to 12 stops working
            ' here: 14A is at 62, four past 13A, not five.
            MyBase.Columns.Add(Me.columnNogyoKazei13A)
            Me.columnNogyoKazei13C = New Global.System.Data.DataColumn("NogyoKazei13C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei13C)
            Me.columnNogyoKazei13D = New Global.System.Data.DataColumn("NogyoKazei13D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei13D)
            Me.columnNogyoKazei13E = New Global.System.Data.DataColumn("NogyoKazei13E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei13E)
            Me.columnNogyoKazei14A = New Global.System.Data.DataColumn("NogyoKazei14A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' 14A is at ordinal 62, then 14C at 63, 14D at 64 and 14E at 65. In these four-column
            ' groups the C, D and E offsets from A are 1, 2 and 3, not 2, 3 and 4 as in the full
            ' groups.
            MyBase.Columns.Add(Me.columnNogyoKazei14A)
            Me.columnNogyoKazei14C = New Global.System.Data.DataColumn("NogyoKazei14C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei14C)
            Me.columnNogyoKazei14D = New Global.System.Data.DataColumn("NogyoKazei14D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei14D)
            Me.columnNogyoKazei14E = New Global.System.Data.DataColumn("NogyoKazei14E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei14E)
            Me.columnNogyoKazei15A = New Global.System.Data.DataColumn("NogyoKazei15A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' 15A at 66 keeps the four-column step, so group 15 spans 66 to 69.
            MyBase.Columns.Add(Me.columnNogyoKazei15A)
            Me.columnNogyoKazei15C = New Global.System.Data.DataColumn("NogyoKazei15C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei15C)
            Me.columnNogyoKazei15D = New Global.System.Data.DataColumn("NogyoKazei15D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei15D)
            Me.columnNogyoKazei15E = New Global.System.Data.DataColumn("NogyoKazei15E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei15E)
            Me.columnNogyoKazei16A = New Global.System.Data.DataColumn("NogyoKazei16A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' 16A at 70 starts the last of the four-column run, 70 to 73. A full group follows it
            ' directly.
            MyBase.Columns.Add(Me.columnNogyoKazei16A)
            Me.columnNogyoKazei16C = New Global.System.Data.DataColumn("NogyoKazei16C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei16C)
            Me.columnNogyoKazei16D = New Global.System.Data.DataColumn("NogyoKazei16D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei16D)
            Me.columnNogyoKazei16E = New Global.System.Data.DataColumn("NogyoKazei16E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei16E)
            Me.columnNogyoKazei17A = New Global.System.Data.DataColumn("NogyoKazei17A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' 17A, at ordinal 74, opens a full five-letter group between the four-letter groups 16
            ' and 18. The group width changes twice in a row: 16 spans 70 to 73, 17 spans 74 to
            ' 78, and 18 spans 79 to 82.
            MyBase.Columns.Add(Me.columnNogyoKazei17A)
            Me.columnNogyoKazei17B = New Global.System.Data.DataColumn("NogyoKazei17B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei17B)
            Me.columnNogyoKazei17C = New Global.System.Data.DataColumn("NogyoKazei17C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei17C)
            Me.columnNogyoKazei17D = New Global.System.Data.DataColumn("NogyoKazei17D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' 17D is ordinal 77. Here 17A plus 3 is the right offset for D, unlike in the
            ' neighbouring groups 16 and 18, where D is A plus 2.
            MyBase.Columns.Add(Me.columnNogyoKazei17D)
            Me.columnNogyoKazei17E = New Global.System.Data.DataColumn("NogyoKazei17E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei17E)
            Me.columnNogyoKazei18A = New Global.System.Data.DataColumn("NogyoKazei18A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' 18A at 79 returns to the four-column shape, with 18C at 80 through 18E at 82 and no
            ' B.
            MyBase.Columns.Add(Me.columnNogyoKazei18A)
            Me.columnNogyoKazei18C = New Global.System.Data.DataColumn("NogyoKazei18C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei18C)
            Me.columnNogyoKazei18D = New Global.System.Data.DataColumn("NogyoKazei18D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei18D)
            Me.columnNogyoKazei18E = New Global.System.Data.DataColumn("NogyoKazei18E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei18E)
            Me.columnNogyoKazei19A = New Global.System.Data.DataColumn("NogyoKazei19A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' 19A and 19B, at ordinals 83 and 84, have only A and B, as do groups 20, 23 and 26.
            ' Asking Columns for "NogyoKazei19C" returns Nothing, while indexing a row by that
            ' name raises ArgumentException.
            MyBase.Columns.Add(Me.columnNogyoKazei19A)
            Me.columnNogyoKazei19B = New Global.System.Data.DataColumn("NogyoKazei19B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei19B)
            Me.columnNogyoKazei20A = New Global.System.Data.DataColumn("NogyoKazei20A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' 20A and 20B, at 85 and 86, form another two-column group with A and B only.
            MyBase.Columns.Add(Me.columnNogyoKazei20A)
            Me.columnNogyoKazei20B = New Global.System.Data.DataColumn("NogyoKazei20B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei20B)
            Me.columnNogyoKazei21A = New Global.System.Data.DataColumn("NogyoKazei21A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' 21A is at 87. Groups 21 and 22 are full A-to-E sets covering ordinals 87 to 96.
            MyBase.Columns.Add(Me.columnNogyoKazei21A)
            Me.columnNogyoKazei21B = New Global.System.Data.DataColumn("NogyoKazei21B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei21B)
            Me.columnNogyoKazei21C = New Global.System.Data.DataColumn("NogyoKazei21C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei21C)
            Me.columnNogyoKazei21D = New Global.System.Data.DataColumn("NogyoKazei21D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei21D)
            Me.columnNogyoKazei21E = New Global.System.Data.DataColumn("NogyoKazei21E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei21E)
            Me.columnNogyoKazei22A = New Global.System.Data.DataColumn("NogyoKazei22A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei22A)
            Me.columnNogyoKazei22B = New Global.System.Data.DataColumn("NogyoKazei22B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei22B)
            Me.columnNogyoKazei22C = New Global.System.Data.DataColumn("NogyoKazei22C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei22C)
            Me.columnNogyoKazei22D = New Global.System.Data.DataColumn("NogyoKazei22D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei22D)
            Me.columnNogyoKazei22E = New Global.System.Data.DataColumn("NogyoKazei22E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei22E)
            Me.columnNogyoKazei23A = New Global.System.Data.DataColumn("NogyoKazei23A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' 23A and 23B, at 97 and 98, form a two-column group between the full groups 22 and
            ' 24.
            MyBase.Columns.Add(Me.columnNogyoKazei23A)
            Me.columnNogyoKazei23B = New Global.System.Data.DataColumn("NogyoKazei23B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei23B)
            Me.columnNogyoKazei24A = New Global.System.Data.DataColumn("NogyoKazei24A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' 24A is at 99. Groups 24 and 25 are full, at 99 to 108, and 26 has just A and B, at
            ' 109 and 110.
            MyBase.Columns.Add(Me.columnNogyoKazei24A)
            Me.columnNogyoKazei24B = New Global.System.Data.DataColumn("NogyoKazei24B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei24B)
            Me.columnNogyoKazei24C = New Global.System.Data.DataColumn("NogyoKazei24C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei24C)
            Me.columnNogyoKazei24D = New Global.System.Data.DataColumn("NogyoKazei24D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei24D)
            Me.columnNogyoKazei24E = New Global.System.Data.DataColumn("NogyoKazei24E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei24E)
            Me.columnNogyoKazei25A = New Global.System.Data.DataColumn("NogyoKazei25A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei25A)
            Me.columnNogyoKazei25B = New Global.System.Data.DataColumn("NogyoKazei25B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei25B)
            Me.columnNogyoKazei25C = New Global.System.Data.DataColumn("NogyoKazei25C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei25C)
            Me.columnNogyoKazei25D = New Global.System.Data.DataColumn("NogyoKazei25D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei25D)
            Me.columnNogyoKazei25E = New Global.System.Data.DataColumn("NogyoKazei25E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei25E)
            Me.columnNogyoKazei26A = New Global.System.Data.DataColumn("NogyoKazei26A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei26A)
            Me.columnNogyoKazei26B = New Global.System.Data.DataColumn("NogyoKazei26B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' 26B at ordinal 110 is the last amount before the first Name column.
            MyBase.Columns.Add(Me.columnNogyoKazei26B)
            Me.columnNogyoKazeiName27 = New Global.System.Data.DataColumn("NogyoKazeiName27", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' NogyoKazeiName27 is a String at ordinal 111, placed just before the amounts 27A to
            ' 27E at 112 to 116. It is the first non-Decimal column since ordinal 2. Code that
            ' treats every ordinal from 3 to 143 as an amount will meet a string at 111, 117 and
            ' 123, and a Decimal conversion of a text name fails there.
            MyBase.Columns.Add(Me.columnNogyoKazeiName27)
            Me.columnNogyoKazei27A = New Global.System.Data.DataColumn("NogyoKazei27A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' 27A is at 112, one past its name column. Group 27 runs from 112 to 116, so its C is
            ' at 114.
            MyBase.Columns.Add(Me.columnNogyoKazei27A)
            Me.columnNogyoKazei27B = New Global.System.Data.DataColumn("NogyoKazei27B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei27B)
            Me.columnNogyoKazei27C = New Global.System.Data.DataColumn("NogyoKazei27C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei27C)
            Me.columnNogyoKazei27D = New Global.System.Data.DataColumn("NogyoKazei27D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei27D)
            Me.columnNogyoKazei27E = New Global.System.Data.DataColumn("NogyoKazei27E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei27E)
            Me.columnNogyoKazeiName28 = New Global.System.Data.DataColumn("NogyoKazeiName28", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Name28 is at ordinal 117, and 28A to 28E follow at 118 to 122. This is the same
            ' name-then-five-amounts shape as number 27.
            MyBase.Columns.Add(Me.columnNogyoKazeiName28)
            Me.columnNogyoKazei28A = New Global.System.Data.DataColumn("NogyoKazei28A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei28A)
            Me.columnNogyoKazei28B = New Global.System.Data.DataColumn("NogyoKazei28B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei28B)
            Me.columnNogyoKazei28C = New Global.System.Data.DataColumn("NogyoKazei28C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei28C)
            Me.columnNogyoKazei28D = New Global.System.Data.DataColumn("NogyoKazei28D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei28D)
            Me.columnNogyoKazei28E = New Global.System.Data.DataColumn("NogyoKazei28E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei28E)
            Me.columnNogyoKazeiName29 = New Global.System.Data.DataColumn("NogyoKazeiName29", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Name29 at 123 and 29A to 29E at 124 to 128 close the three named groups. After this,
            ' no String column appears until LastUpdateUserID.
            MyBase.Columns.Add(Me.columnNogyoKazeiName29)
            Me.columnNogyoKazei29A = New Global.System.Data.DataColumn("NogyoKazei29A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei29A)
            Me.columnNogyoKazei29B = New Global.System.Data.DataColumn("NogyoKazei29B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei29B)
            Me.columnNogyoKazei29C = New Global.System.Data.DataColumn("NogyoKazei29C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei29C)
            Me.columnNogyoKazei29D = New Global.System.Data.DataColumn("NogyoKazei29D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei29D)
            Me.columnNogyoKazei29E = New Global.System.Data.DataColumn("NogyoKazei29E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei29E)
            Me.columnNogyoKazei30A = New Global.System.Data.DataColumn("NogyoKazei30A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' 30A is at 129. Groups 30 and 31 are full A-to-E sets, from 129 to 138.
            MyBase.Columns.Add(Me.columnNogyoKazei30A)
            Me.columnNogyoKazei30B = New Global.System.Data.DataColumn("NogyoKazei30B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei30B)
            Me.columnNogyoKazei30C = New Global.System.Data.DataColumn("NogyoKazei30C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei30C)
            Me.columnNogyoKazei30D = New Global.System.Data.DataColumn("NogyoKazei30D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei30D)
            Me.columnNogyoKazei30E = New Global.System.Data.DataColumn("NogyoKazei30E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei30E)
            Me.columnNogyoKazei31A = New Global.System.Data.DataColumn("NogyoKazei31A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei31A)
            Me.columnNogyoKazei31B = New Global.System.Data.DataColumn("NogyoKazei31B", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei31B)
            Me.columnNogyoKazei31C = New Global.System.Data.DataColumn("NogyoKazei31C", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei31C)
            Me.columnNogyoKazei31D = New Global.System.Data.DataColumn("NogyoKazei31D", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei31D)
            Me.columnNogyoKazei31E = New Global.System.Data.DataColumn("NogyoKazei31E", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei31E)
            Me.columnNogyoKazei32A = New Global.System.Data.DataColumn("NogyoKazei32A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            ' 32A through 36A, at ordinals 139 to 143, each have only an A column. Across the
            ' table there are 138 Decimal amount columns, from ordinal 3 up to 36A at 143, with
            ' the three Name columns mixed among them.
            MyBase.Columns.Add(Me.columnNogyoKazei32A)
            Me.columnNogyoKazei33A = New Global.System.Data.DataColumn("NogyoKazei33A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei33A)
            Me.columnNogyoKazei34A = New Global.System.Data.DataColumn("NogyoKazei34A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei34A)
            Me.columnNogyoKazei35A = New Global.System.Data.DataColumn("NogyoKazei35A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei35A)
            Me.columnNogyoKazei36A = New Global.System.Data.DataColumn("NogyoKazei36A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNogyoKazei36A)
            ' Of all the columns, only RowVersion holds a Byte array. Comparing two of these
            ' values needs a byte-by-byte comparison, because a plain equality check on arrays
            ' compares references.
            Me.columnRowVersion = New Global.System.Data.DataColumn("RowVersion", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            ' RowVersion takes ordinal 144, so in ItemArray it comes directly after 36A. An object
            ' array given to LoadDataRow must hold the byte array at index 144 and the two update
            ' fields at 145 and 146.
            MyBase.Columns.Add(Me.columnRowVersion)
            ' The user ID of the last update has no length limit and may be DBNull, because
            ' neither MaxLength nor AllowDBNull is set on it.
            Me.columnLastUpdateUserID = New Global.System.Data.DataColumn("LastUpdateUserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' LastUpdateUserID, at ordinal 145, is a String like JimushoID. The case-sensitive
            ' setting made at the end of this method therefore also governs sorting, Select
            ' filters and comparisons on it, so "user1" and "USER1" do not match.
            MyBase.Columns.Add(Me.columnLastUpdateUserID)
            ' The last update time is stored as Date and may be DBNull. No time zone is recorded,
            ' so readers must agree on which clock the value uses.
            Me.columnLastUpdateTime = New Global.System.Data.DataColumn("LastUpdateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            ' LastUpdateTime is the last column, at ordinal 146, so after this Add Columns.Count
            ' is 147. Row(147) would raise IndexOutOfRangeException. The constraint and the column
            ' settings below all come after every Add, so each setting finds its column already in
            ' the table.
            MyBase.Columns.Add(Me.columnLastUpdateTime)
            ' Declares the office ID and internal number as this table's primary key, because the
            ' final True argument makes the constraint the key. Both columns must already be in
            ' the Columns collection when this runs. The pair must be unique, and each value alone
            ' may repeat. For example, ("A01", 1) and ("A01", 2) can both exist, but adding a
            ' second ("A01", 1) raises ConstraintException while constraints are enforced.
            ' Rows.Find must be given both values in this same order.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJimushoID, Me.columnNaibuID}, True))
            ' The office ID may not be DBNull. This is the first half of the key, so a row without
            ' it cannot be told apart from others. Adding or setting a row with a null ID raises
            ' NoNullAllowedException.
            Me.columnJimushoID.AllowDBNull = False
            ' An office ID longer than 10 characters is rejected when assigned, with an
            ' ArgumentException. For example, "0123456789" fits, but adding an eleventh character
            ' fails. MaxLength applies only to this string column, not to the integer half of the
            ' key.
            Me.columnJimushoID.MaxLength = 10
            ' The internal number may not be DBNull either. It is an Integer, so a key value is a
            ' whole number in the Int32 range; a decimal value or anything larger cannot be stored
            ' in this key.
            Me.columnNaibuID.AllowDBNull = False
            ' The tax application code holds at most one character, so it is a single-letter or
            ' single-digit code. An empty string and DBNull are both accepted, because this column
            ' sets no non-null rule.
            Me.columnNogyoKazeiZeiTekiyoKbn.MaxLength = 1
            ' Each of the three Name columns allows at most 16 characters, counted the way
            ' String.Length counts them, so a character outside the Basic Multilingual Plane uses
            ' two. A 16-character name fits, but assigning a 17-character one raises
            ' ArgumentException.
            Me.columnNogyoKazeiName27.MaxLength = 16
            ' Name28 has the same 16-character limit as Name27. None of the three Name columns
            ' sets AllowDBNull, so a row may leave its name DBNull while its five amounts are
            ' filled.
            Me.columnNogyoKazeiName28.MaxLength = 16
            ' Name29 gets the last of the three limits. Setting MaxLength on a column whose stored
            ' values are already longer raises ArgumentException, which cannot happen here because
            ' the table has no rows yet.
            Me.columnNogyoKazeiName29.MaxLength = 16
            ' RowVersion is read-only. Assigning it through a row that already belongs to the
            ' table raises ReadOnlyException, so code that copies or edits rows must skip this
            ' column and leave its value to whatever loads the table. It is the only binary column
            ' here.
            Me.columnRowVersion.ReadOnly = True
            ' Makes string comparisons in this table case sensitive, and this includes the key
            ' check above. So "a01" and "A01" count as two different offices and do not collide.
            ' Once set here, the table keeps this setting even when the containing DataSet's
            ' CaseSensitive is different. This line runs while the table is still empty, so
            ' switching the setting cannot fail on rows that already exist.
            Me.CaseSensitive = True
        End Sub
        
    End Class
    
End Class
