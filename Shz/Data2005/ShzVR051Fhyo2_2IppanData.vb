' Defines a typed in-memory table, nested in a typed DataSet. Each of its rows holds one record
' keyed by a string JimushoID and an integer NaibuID, followed by a long run of Decimal amounts,
' Boolean Kbn flags, a KazeiUriageRate Decimal, and row-version and last-update fields. Each
' column is kept in a private DataColumn field so code can reach it without a name lookup, and
' InitVars fills those fields by name once the columns exist, as Clone does for its copy.
' AddT_ShzVR051Fhyo2_2IppanRow builds a row from the schema, fills it by position in column order
' and appends it. FindByJimushoIDNaibuID looks a row up by the two-part key, and CreateInstance
' lets the base cloning code produce this derived type.
Option Strict Off
Option Explicit On

Partial Public Class ShzVR051Fhyo2_2IppanData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T_ShzVR051Fhyo2_2IppanDataTable
        Inherits Global.System.Data.TypedTableBase(Of T_ShzVR051Fhyo2_2IppanRow)
        
        ''' <summary>
        ''' First part of the two-value key that FindByJimushoIDNaibuID passes to Rows.Find. It is a
        ''' String in AddT_ShzVR051Fhyo2_2IppanRow and sits at position 0 of that method's value
        ''' array, so it has to stay the first column of the table.
        ''' </summary>
        Private columnJimushoID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Second key part, an Integer at position 1 of the value array. Rows.Find matches the pair
        ''' only when the primary key columns are in this same order, JimushoID then NaibuID.
        ''' </summary>
        Private columnNaibuID As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Row 1 group: A, B, C and X are Decimal amounts, and CKbn is a Boolean placed beside C.
        ''' Together they take positions 2 through 6 of the value array (1A at 2, 1B at 3, 1C at 4,
        ''' 1CKbn at 5, 1X at 6).
        ''' </summary>
        Private columnFhyo2_2Kingaku1A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku1B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku1C As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Only the C amount of row 1 has a Kbn flag. The A and B amounts here have none, unlike
        ''' rows 10, 12, 26 and 27.
        ''' </summary>
        Private columnFhyo2_2Kingaku1CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku1X As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Rows 4 and 7 carry only an X amount, at positions 7 and 8, so the A/B/C shape of the
        ''' neighbouring rows does not apply to them.
        ''' </summary>
        Private columnFhyo2_2Kingaku4X As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku7X As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' KazeiUriageRate is the one Decimal here that is not a numbered amount. It sits at
        ''' position 9, after 7X and before the row 9 group, so any column inserted ahead of it
        ''' would shift it in the positional fill.
        ''' </summary>
        Private columnKazeiUriageRate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Row 9 repeats the row 1 shape (A, B, C, CKbn, X) at positions 10 through 14.
        ''' </summary>
        Private columnFhyo2_2Kingaku9A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku9B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku9C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku9CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku9X As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Rows 10 and 12 pair each of A, B and C with its own Boolean Kbn flag, giving seven
        ''' columns per row. Row 10 takes positions 15 through 21, with 10AKbn at 16 directly after
        ''' 10A.
        ''' </summary>
        Private columnFhyo2_2Kingaku10A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku10AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku10B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku10BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku10C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku10CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku10X As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Row 11 has plain A, B, C and X amounts with no flags, at positions 22 through 25.
        ''' </summary>
        Private columnFhyo2_2Kingaku11A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku11B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku11C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku11X As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Row 12 mirrors row 10's seven-column shape at positions 26 through 32, ending with 12X
        ''' at 32.
        ''' </summary>
        Private columnFhyo2_2Kingaku12A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku12AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku12B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku12BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku12C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku12CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku12X As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Rows 13 through 15 have no A or B column. Row 13 holds C and X at 33 and 34, row 14 adds
        ''' CKbn (35 to 37), and row 15 again has only C and X (38 and 39).
        ''' </summary>
        Private columnFhyo2_2Kingaku13C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku13X As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku14C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku14CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku14X As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku15C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku15X As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Rows 16 through 25 all use the same four-column A, B, C, X shape. Row 16 starts at
        ''' position 40, so row n starts at 40 + 4 × (n − 16); for example, row 25 starts at 76 and
        ''' ends with 25X at 79.
        ''' </summary>
        Private columnFhyo2_2Kingaku16A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku16B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku16C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku16X As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku17A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku17B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku17C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku17X As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku18A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku18B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku18C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku18X As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku19A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku19B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku19C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku19X As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku20A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku20B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku20C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku20X As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku21A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku21B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku21C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku21X As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku22A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku22B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku22C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku22X As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku23A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku23B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku23C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku23X As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku24A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku24B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku24C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku24X As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku25A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku25B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku25C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku25X As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Rows 26 and 27 return to the seven-column shape with a Kbn flag after each of A, B and
        ''' C. 26A is at position 80 and 27A at 87, so 27X lands at 93.
        ''' </summary>
        Private columnFhyo2_2Kingaku26A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku26AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku26B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku26BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku26C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku26CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku26X As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku27A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku27AKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku27B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku27BKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku27C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku27CKbn As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku27X As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Row 28 closes the amounts with A, B, C and X at positions 94 through 97, with no flags.
        ''' </summary>
        Private columnFhyo2_2Kingaku28A As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku28B As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku28C As Global.System.Data.DataColumn
        
        Private columnFhyo2_2Kingaku28X As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' RowVersion holds a Byte array rather than a scalar value and sits at position 98 of the
        ''' value array.
        ''' </summary>
        Private columnRowVersion As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' LastUpdateUserID (String, position 99) and LastUpdateTime (Date, position 100) are the
        ''' final two columns. The value array ends with them, so its length equals the 101 column
        ''' fields declared here.
        ''' </summary>
        Private columnLastUpdateUserID As Global.System.Data.DataColumn
        
        Private columnLastUpdateTime As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates and appends a fully populated row in one call, taking one argument per column in
        ''' column order. Every parameter except the two strings and the byte array is a
        ''' non-nullable value type, so this overload gives no way to put DBNull into a Decimal,
        ''' Boolean, Integer or Date column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddT_ShzVR051Fhyo2_2IppanRow( _
                    ByVal JimushoID As String,  _
                    ByVal NaibuID As Integer,  _
                    ByVal Fhyo2_2Kingaku1A As Decimal,  _
                    ByVal Fhyo2_2Kingaku1B As Decimal,  _
                    ByVal Fhyo2_2Kingaku1C As Decimal,  _
                    ByVal Fhyo2_2Kingaku1CKbn As Boolean,  _
                    ByVal Fhyo2_2Kingaku1X As Decimal,  _
                    ByVal Fhyo2_2Kingaku4X As Decimal,  _
                    ByVal Fhyo2_2Kingaku7X As Decimal,  _
                    ByVal KazeiUriageRate As Decimal,  _
                    ByVal Fhyo2_2Kingaku9A As Decimal,  _
                    ByVal Fhyo2_2Kingaku9B As Decimal,  _
                    ByVal Fhyo2_2Kingaku9C As Decimal,  _
                    ByVal Fhyo2_2Kingaku9CKbn As Boolean,  _
                    ByVal Fhyo2_2Kingaku9X As Decimal,  _
                    ByVal Fhyo2_2Kingaku10A As Decimal,  _
                    ByVal Fhyo2_2Kingaku10AKbn As Boolean,  _
                    ByVal Fhyo2_2Kingaku10B As Decimal,  _
                    ByVal Fhyo2_2Kingaku10BKbn As Boolean,  _
                    ByVal Fhyo2_2Kingaku10C As Decimal,  _
                    ByVal Fhyo2_2Kingaku10CKbn As Boolean,  _
                    ByVal Fhyo2_2Kingaku10X As Decimal,  _
                    ByVal Fhyo2_2Kingaku11A As Decimal,  _
                    ByVal Fhyo2_2Kingaku11B As Decimal,  _
                    ByVal Fhyo2_2Kingaku11C As Decimal,  _
                    ByVal Fhyo2_2Kingaku11X As Decimal,  _
                    ByVal Fhyo2_2Kingaku12A As Decimal,  _
                    ByVal Fhyo2_2Kingaku12AKbn As Boolean,  _
                    ByVal Fhyo2_2Kingaku12B As Decimal,  _
                    ByVal Fhyo2_2Kingaku12BKbn As Boolean,  _
                    ByVal Fhyo2_2Kingaku12C As Decimal,  _
                    ByVal Fhyo2_2Kingaku12CKbn As Boolean,  _
                    ByVal Fhyo2_2Kingaku12X As Decimal,  _
                    ByVal Fhyo2_2Kingaku13C As Decimal,  _
                    ByVal Fhyo2_2Kingaku13X As Decimal,  _
                    ByVal Fhyo2_2Kingaku14C As Decimal,  _
                    ByVal Fhyo2_2Kingaku14CKbn As Boolean,  _
                    ByVal Fhyo2_2Kingaku14X As Decimal,  _
                    ByVal Fhyo2_2Kingaku15C As Decimal,  _
                    ByVal Fhyo2_2Kingaku15X As Decimal,  _
                    ByVal Fhyo2_2Kingaku16A As Decimal,  _
                    ByVal Fhyo2_2Kingaku16B As Decimal,  _
                    ByVal Fhyo2_2Kingaku16C As Decimal,  _
                    ByVal Fhyo2_2Kingaku16X As Decimal,  _
                    ByVal Fhyo2_2Kingaku17A As Decimal,  _
                    ByVal Fhyo2_2Kingaku17B As Decimal,  _
                    ByVal Fhyo2_2Kingaku17C As Decimal,  _
                    ByVal Fhyo2_2Kingaku17X As Decimal,  _
                    ByVal Fhyo2_2Kingaku18A As Decimal,  _
                    ByVal Fhyo2_2Kingaku18B As Decimal,  _
                    ByVal Fhyo2_2Kingaku18C As Decimal,  _
                    ByVal Fhyo2_2Kingaku18X As Decimal,  _
                    ByVal Fhyo2_2Kingaku19A As Decimal,  _
                    ByVal Fhyo2_2Kingaku19B As Decimal,  _
                    ByVal Fhyo2_2Kingaku19C As Decimal,  _
                    ByVal Fhyo2_2Kingaku19X As Decimal,  _
                    ByVal Fhyo2_2Kingaku20A As Decimal,  _
                    ByVal Fhyo2_2Kingaku20B As Decimal,  _
                    ByVal Fhyo2_2Kingaku20C As Decimal,  _
                    ByVal Fhyo2_2Kingaku20X As Decimal,  _
                    ByVal Fhyo2_2Kingaku21A As Decimal,  _
                    ByVal Fhyo2_2Kingaku21B As Decimal,  _
                    ByVal Fhyo2_2Kingaku21C As Decimal,  _
                    ByVal Fhyo2_2Kingaku21X As Decimal,  _
                    ByVal Fhyo2_2Kingaku22A As Decimal,  _
                    ByVal Fhyo2_2Kingaku22B As Decimal,  _
                    ByVal Fhyo2_2Kingaku22C As Decimal,  _
                    ByVal Fhyo2_2Kingaku22X As Decimal,  _
                    ByVal Fhyo2_2Kingaku23A As Decimal,  _
                    ByVal Fhyo2_2Kingaku23B As Decimal,  _
                    ByVal Fhyo2_2Kingaku23C As Decimal,  _
                    ByVal Fhyo2_2Kingaku23X As Decimal,  _
                    ByVal Fhyo2_2Kingaku24A As Decimal,  _
                    ByVal Fhyo2_2Kingaku24B As Decimal,  _
                    ByVal Fhyo2_2Kingaku24C As Decimal,  _
                    ByVal Fhyo2_2Kingaku24X As Decimal,  _
                    ByVal Fhyo2_2Kingaku25A As Decimal,  _
                    ByVal Fhyo2_2Kingaku25B As Decimal,  _
                    ByVal Fhyo2_2Kingaku25C As Decimal,  _
                    ByVal Fhyo2_2Kingaku25X As Decimal,  _
                    ByVal Fhyo2_2Kingaku26A As Decimal,  _
                    ByVal Fhyo2_2Kingaku26AKbn As Boolean,  _
                    ByVal Fhyo2_2Kingaku26B As Decimal,  _
                    ByVal Fhyo2_2Kingaku26BKbn As Boolean,  _
                    ByVal Fhyo2_2Kingaku26C As Decimal,  _
                    ByVal Fhyo2_2Kingaku26CKbn As Boolean,  _
                    ByVal Fhyo2_2Kingaku26X As Decimal,  _
                    ByVal Fhyo2_2Kingaku27A As Decimal,  _
                    ByVal Fhyo2_2Kingaku27AKbn As Boolean,  _
                    ByVal Fhyo2_2Kingaku27B As Decimal,  _
                    ByVal Fhyo2_2Kingaku27BKbn As Boolean,  _
                    ByVal Fhyo2_2Kingaku27C As Decimal,  _
                    ByVal Fhyo2_2Kingaku27CKbn As Boolean,  _
                    ByVal Fhyo2_2Kingaku27X As Decimal,  _
                    ByVal Fhyo2_2Kingaku28A As Decimal,  _
                    ByVal Fhyo2_2Kingaku28B As Decimal,  _
                    ByVal Fhyo2_2Kingaku28C As Decimal,  _
                    ByVal Fhyo2_2Kingaku28X As Decimal,  _
                    ByVal RowVersion() As Byte,  _
                    ByVal LastUpdateUserID As String,  _
                    ByVal LastUpdateTime As Date) As T_ShzVR051Fhyo2_2IppanRow
            ' NewRow builds a detached row from the table's current columns with their default
            ' values. The CType throws InvalidCastException unless the table's row factory yields
            ' T_ShzVR051Fhyo2_2IppanRow objects.
            Dim rowT_ShzVR051Fhyo2_2IppanRow As T_ShzVR051Fhyo2_2IppanRow = CType(Me.NewRow,T_ShzVR051Fhyo2_2IppanRow)
            ' Values are listed in exactly the order of the column fields because ItemArray
            ' assigns by position: index 0 goes to JimushoID, index 9 to KazeiUriageRate and index
            ' 100 to LastUpdateTime. Reordering a parameter or a column without reordering this
            ' array puts values into the wrong columns or fails their type conversion.
            Dim columnValuesArray() As Object = New Object() {JimushoID, NaibuID, Fhyo2_2Kingaku1A, Fhyo2_2Kingaku1B, Fhyo2_2Kingaku1C, Fhyo2_2Kingaku1CKbn, Fhyo2_2Kingaku1X, Fhyo2_2Kingaku4X, Fhyo2_2Kingaku7X, KazeiUriageRate, Fhyo2_2Kingaku9A, Fhyo2_2Kingaku9B, Fhyo2_2Kingaku9C, Fhyo2_2Kingaku9CKbn, Fhyo2_2Kingaku9X, Fhyo2_2Kingaku10A, Fhyo2_2Kingaku10AKbn, Fhyo2_2Kingaku10B, Fhyo2_2Kingaku10BKbn, Fhyo2_2Kingaku10C, Fhyo2_2Kingaku10CKbn, Fhyo2_2Kingaku10X, Fhyo2_2Kingaku11A, Fhyo2_2Kingaku11B, Fhyo2_2Kingaku11C, Fhyo2_2Kingaku11X, Fhyo2_2Kingaku12A, Fhyo2_2Kingaku12AKbn, Fhyo2_2Kingaku12B, Fhyo2_2Kingaku12BKbn, Fhyo2_2Kingaku12C, Fhyo2_2Kingaku12CKbn, Fhyo2_2Kingaku12X, Fhyo2_2Kingaku13C, Fhyo2_2Kingaku13X, Fhyo2_2Kingaku14C, Fhyo2_2Kingaku14CKbn, Fhyo2_2Kingaku14X, Fhyo2_2Kingaku15C, Fhyo2_2Kingaku15X, Fhyo2_2Kingaku16A, Fhyo2_2Kingaku16B, Fhyo2_2Kingaku16C, Fhyo2_2Kingaku16X, Fhyo2_2Kingaku17A, Fhyo2_2Kingaku17B, Fhyo2_2Kingaku17C, Fhyo2_2Kingaku17X, Fhyo2_2Kingaku18A, Fhyo2_2Kingaku18B, Fhyo2_2Kingaku18C, Fhyo2_2Kingaku18X, Fhyo2_2Kingaku19A, Fhyo2_2Kingaku19B, Fhyo2_2Kingaku19C, Fhyo2_2Kingaku19X, Fhyo2_2Kingaku20A, Fhyo2_2Kingaku20B, Fhyo2_2Kingaku20C, Fhyo2_2Kingaku20X, Fhyo2_2Kingaku21A, Fhyo2_2Kingaku21B, Fhyo2_2Kingaku21C, Fhyo2_2Kingaku21X, Fhyo2_2Kingaku22A, Fhyo2_2Kingaku22B, Fhyo2_2Kingaku22C, Fhyo2_2Kingaku22X, Fhyo2_2Kingaku23A, Fhyo2_2Kingaku23B, Fhyo2_2Kingaku23C, Fhyo2_2Kingaku23X, Fhyo2_2Kingaku24A, Fhyo2_2Kingaku24B, Fhyo2_2Kingaku24C, Fhyo2_2Kingaku24X, Fhyo2_2Kingaku25A, Fhyo2_2Kingaku25B, Fhyo2_2Kingaku25C, Fhyo2_2Kingaku25X, Fhyo2_2Kingaku26A, Fhyo2_2Kingaku26AKbn, Fhyo2_2Kingaku26B, Fhyo2_2Kingaku26BKbn, Fhyo2_2Kingaku26C, Fhyo2_2Kingaku26CKbn, Fhyo2_2Kingaku26X, Fhyo2_2Kingaku27A, Fhyo2_2Kingaku27AKbn, Fhyo2_2Kingaku27B, Fhyo2_2Kingaku27BKbn, Fhyo2_2Kingaku27C, Fhyo2_2Kingaku27CKbn, Fhyo2_2Kingaku27X, Fhyo2_2Kingaku28A, Fhyo2_2Kingaku28B, Fhyo2_2Kingaku28C, Fhyo2_2Kingaku28X, RowVersion, LastUpdateUserID, LastUpdateTime}
            ' Setting ItemArray converts each value to its column's type. It throws
            ' ArgumentException if the array is longer than the column count or a value cannot be
            ' converted, and since the row is still detached, such a failure leaves the table's
            ' rows unchanged.
            rowT_ShzVR051Fhyo2_2IppanRow.ItemArray = columnValuesArray
            ' Adding attaches the row with RowState Added. This is where constraints are checked,
            ' such as a duplicate JimushoID and NaibuID pair under a primary key or a null in a
            ' column that disallows nulls; a violation raises an exception and the row is not
            ' added.
            Me.Rows.Add(rowT_ShzVR051Fhyo2_2IppanRow)
            ' Returns the same row object that is now in Rows, so callers can keep editing it in
            ' place.
            Return rowT_ShzVR051Fhyo2_2IppanRow
        End Function
        
        ''' <summary>
        ''' Looks a row up by its two-part key and returns Nothing when no row matches. The CType of
        ''' Nothing to the row type is allowed and simply yields Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByJimushoIDNaibuID(ByVal JimushoID As String, ByVal NaibuID As Integer) As T_ShzVR051Fhyo2_2IppanRow
            ' Rows.Find needs the table to have a primary key made of these two columns in this
            ' order. With no primary key it throws MissingPrimaryKeyException, and with a key of a
            ' different length it throws ArgumentException.
            Return CType(Me.Rows.Find(New Object() {JimushoID, NaibuID}),T_ShzVR051Fhyo2_2IppanRow)
        End Function
        
        ''' <summary>
        ''' Copies the table's structure, but not its rows, into a new instance of this same type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone gets its empty target from CreateInstance and then copies the columns,
            ' constraints and settings into it. The CType succeeds only because CreateInstance
            ' returns this derived type.
            Dim cln As T_ShzVR051Fhyo2_2IppanDataTable = CType(MyBase.Clone,T_ShzVR051Fhyo2_2IppanDataTable)
            ' Rebinding here ties each private column field of the copy to a DataColumn that
            ' belongs to the copy, instead of relying on what the new instance held before its
            ' columns were copied in.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Factory the base DataTable calls when it needs a fresh, empty table of this type, as in
        ''' Clone. Returning a plain DataTable here would make the CType in Clone fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T_ShzVR051Fhyo2_2IppanDataTable()
        End Function
        
        ''' <summary>
        ''' Caches each DataColumn from the base collection into its field, by name. Columns(name)
        ''' returns Nothing for a name that is not present, so a column renamed in the schema but
        ''' not here leaves its field Nothing without any error; the problem only appears where that
        ''' field is later used. This has to run after the columns exist, which is why Clone calls
        ''' it after the structure is copied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' The key columns are bound first. Each string here has to match the name of a column
            ' actually in the table.
            Me.columnJimushoID = MyBase.Columns("JimushoID")
            Me.columnNaibuID = MyBase.Columns("NaibuID")
            Me.columnFhyo2_2Kingaku1A = MyBase.Columns("Fhyo2_2Kingaku1A")
            Me.columnFhyo2_2Kingaku1B = MyBase.Columns("Fhyo2_2Kingaku1B")
            Me.columnFhyo2_2Kingaku1C = MyBase.Columns("Fhyo2_2Kingaku1C")
            Me.columnFhyo2_2Kingaku1CKbn = MyBase.Columns("Fhyo2_2Kingaku1CKbn")
            Me.columnFhyo2_2Kingaku1X = MyBase.Columns("Fhyo2_2Kingaku1X")
            Me.columnFhyo2_2Kingaku4X = MyBase.Columns("Fhyo2_2Kingaku4X")
            Me.columnFhyo2_2Kingaku7X = MyBase.Columns("Fhyo2_2Kingaku7X")
            ' KazeiUriageRate is bound between the 7X and 9A fields, in step with its place in the
            ' value array, though here only the name matters.
            Me.columnKazeiUriageRate = MyBase.Columns("KazeiUriageRate")
            Me.columnFhyo2_2Kingaku9A = MyBase.Columns("Fhyo2_2Kingaku9A")
            Me.columnFhyo2_2Kingaku9B = MyBase.Columns("Fhyo2_2Kingaku9B")
            Me.columnFhyo2_2Kingaku9C = MyBase.Columns("Fhyo2_2Kingaku9C")
            Me.columnFhyo2_2Kingaku9CKbn = MyBase.Columns("Fhyo2_2Kingaku9CKbn")
            Me.columnFhyo2_2Kingaku9X = MyBase.Columns("Fhyo2_2Kingaku9X")
            Me.columnFhyo2_2Kingaku10A = MyBase.Columns("Fhyo2_2Kingaku10A")
            Me.columnFhyo2_2Kingaku10AKbn = MyBase.Columns("Fhyo2_2Kingaku10AKbn")
            Me.columnFhyo2_2Kingaku10B = MyBase.Columns("Fhyo2_2Kingaku10B")
            Me.columnFhyo2_2Kingaku10BKbn = MyBase.Columns("Fhyo2_2Kingaku10BKbn")
            Me.columnFhyo2_2Kingaku10C = MyBase.Columns("Fhyo2_2Kingaku10C")
            Me.columnFhyo2_2Kingaku10CKbn = MyBase.Columns("Fhyo2_2Kingaku10CKbn")
            Me.columnFhyo2_2Kingaku10X = MyBase.Columns("Fhyo2_2Kingaku10X")
            Me.columnFhyo2_2Kingaku11A = MyBase.Columns("Fhyo2_2Kingaku11A")
            Me.columnFhyo2_2Kingaku11B = MyBase.Columns("Fhyo2_2Kingaku11B")
            Me.columnFhyo2_2Kingaku11C = MyBase.Columns("Fhyo2_2Kingaku11C")
            Me.columnFhyo2_2Kingaku11X = MyBase.Columns("Fhyo2_2Kingaku11X")
            Me.columnFhyo2_2Kingaku12A = MyBase.Columns("Fhyo2_2Kingaku12A")
            Me.columnFhyo2_2Kingaku12AKbn = MyBase.Columns("Fhyo2_2Kingaku12AKbn")
            Me.columnFhyo2_2Kingaku12B = MyBase.Columns("Fhyo2_2Kingaku12B")
            Me.columnFhyo2_2Kingaku12BKbn = MyBase.Columns("Fhyo2_2Kingaku12BKbn")
            Me.columnFhyo2_2Kingaku12C = MyBase.Columns("Fhyo2_2Kingaku12C")
            Me.columnFhyo2_2Kingaku12CKbn = MyBase.Columns("Fhyo2_2Kingaku12CKbn")
            Me.columnFhyo2_2Kingaku12X = MyBase.Columns("Fhyo2_2Kingaku12X")
            Me.columnFhyo2_2Kingaku13C = MyBase.Columns("Fhyo2_2Kingaku13C")
            Me.columnFhyo2_2Kingaku13X = MyBase.Columns("Fhyo2_2Kingaku13X")
            Me.columnFhyo2_2Kingaku14C = MyBase.Columns("Fhyo2_2Kingaku14C")
            Me.columnFhyo2_2Kingaku14CKbn = MyBase.Columns("Fhyo2_2Kingaku14CKbn")
            Me.columnFhyo2_2Kingaku14X = MyBase.Columns("Fhyo2_2Kingaku14X")
            Me.columnFhyo2_2Kingaku15C = MyBase.Columns("Fhyo2_2Kingaku15C")
            Me.columnFhyo2_2Kingaku15X = MyBase.Columns("Fhyo2_2Kingaku15X")
            Me.columnFhyo2_2Kingaku16A = MyBase.Columns("Fhyo2_2Kingaku16A")
            Me.columnFhyo2_2Kingaku16B = MyBase.Columns("Fhyo2_2Kingaku16B")
            Me.columnFhyo2_2Kingaku16C = MyBase.Columns("Fhyo2_2Kingaku16C")
            Me.columnFhyo2_2Kingaku16X = MyBase.Columns("Fhyo2_2Kingaku16X")
            Me.columnFhyo2_2Kingaku17A = MyBase.Columns("Fhyo2_2Kingaku17A")
            Me.columnFhyo2_2Kingaku17B = MyBase.Columns("Fhyo2_2Kingaku17B")
            Me.columnFhyo2_2Kingaku17C = MyBase.Columns("Fhyo2_2Kingaku17C")
            Me.columnFhyo2_2Kingaku17X = MyBase.Columns("Fhyo2_2Kingaku17X")
            Me.columnFhyo2_2Kingaku18A = MyBase.Columns("Fhyo2_2Kingaku18A")
            Me.columnFhyo2_2Kingaku18B = MyBase.Columns("Fhyo2_2Kingaku18B")
            Me.columnFhyo2_2Kingaku18C = MyBase.Columns("Fhyo2_2Kingaku18C")
            Me.columnFhyo2_2Kingaku18X = MyBase.Columns("Fhyo2_2Kingaku18X")
            Me.columnFhyo2_2Kingaku19A = MyBase.Columns("Fhyo2_2Kingaku19A")
            Me.columnFhyo2_2Kingaku19B = MyBase.Columns("Fhyo2_2Kingaku19B")
            Me.columnFhyo2_2Kingaku19C = MyBase.Columns("Fhyo2_2Kingaku19C")
            Me.columnFhyo2_2Kingaku19X = MyBase.Columns("Fhyo2_2Kingaku19X")
            Me.columnFhyo2_2Kingaku20A = MyBase.Columns("Fhyo2_2Kingaku20A")
            Me.columnFhyo2_2Kingaku20B = MyBase.Columns("Fhyo2_2Kingaku20B")
            Me.columnFhyo2_2Kingaku20C = MyBase.Columns("Fhyo2_2Kingaku20C")
            Me.columnFhyo2_2Kingaku20X = MyBase.Columns("Fhyo2_2Kingaku20X")
            Me.columnFhyo2_2Kingaku21A = MyBase.Columns("Fhyo2_2Kingaku21A")
            Me.columnFhyo2_2Kingaku21B = MyBase.Columns("Fhyo2_2Kingaku21B")
            Me.columnFhyo2_2Kingaku21C = MyBase.Columns("Fhyo2_2Kingaku21C")
            Me.columnFhyo2_2Kingaku21X = MyBase.Columns("Fhyo2_2Kingaku21X")
            Me.columnFhyo2_2Kingaku22A = MyBase.Columns("Fhyo2_2Kingaku22A")
            Me.columnFhyo2_2Kingaku22B = MyBase.Columns("Fhyo2_2Kingaku22B")
            Me.columnFhyo2_2Kingaku22C = MyBase.Columns("Fhyo2_2Kingaku22C")
            Me.columnFhyo2_2Kingaku22X = MyBase.Columns("Fhyo2_2Kingaku22X")
            Me.columnFhyo2_2Kingaku23A = MyBase.Columns("Fhyo2_2Kingaku23A")
            Me.columnFhyo2_2Kingaku23B = MyBase.Columns("Fhyo2_2Kingaku23B")
            Me.columnFhyo2_2Kingaku23C = MyBase.Columns("Fhyo2_2Kingaku23C")
            Me.columnFhyo2_2Kingaku23X = MyBase.Columns("Fhyo2_2Kingaku23X")
            Me.columnFhyo2_2Kingaku24A = MyBase.Columns("Fhyo2_2Kingaku24A")
            Me.columnFhyo2_2Kingaku24B = MyBase.Columns("Fhyo2_2Kingaku24B")
            Me.columnFhyo2_2Kingaku24C = MyBase.Columns("Fhyo2_2Kingaku24C")
            Me.columnFhyo2_2Kingaku24X = MyBase.Columns("Fhyo2_2Kingaku24X")
            Me.columnFhyo2_2Kingaku25A = MyBase.Columns("Fhyo2_2Kingaku25A")
            Me.columnFhyo2_2Kingaku25B = MyBase.Columns("Fhyo2_2Kingaku25B")
            Me.columnFhyo2_2Kingaku25C = MyBase.Columns("Fhyo2_2Kingaku25C")
            Me.columnFhyo2_2Kingaku25X = MyBase.Columns("Fhyo2_2Kingaku25X")
            Me.columnFhyo2_2Kingaku26A = MyBase.Columns("Fhyo2_2Kingaku26A")
            Me.columnFhyo2_2Kingaku26AKbn = MyBase.Columns("Fhyo2_2Kingaku26AKbn")
            Me.columnFhyo2_2Kingaku26B = MyBase.Columns("Fhyo2_2Kingaku26B")
            Me.columnFhyo2_2Kingaku26BKbn = MyBase.Columns("Fhyo2_2Kingaku26BKbn")
            Me.columnFhyo2_2Kingaku26C = MyBase.Columns("Fhyo2_2Kingaku26C")
            Me.columnFhyo2_2Kingaku26CKbn = MyBase.Columns("Fhyo2_2Kingaku26CKbn")
            Me.columnFhyo2_2Kingaku26X = MyBase.Columns("Fhyo2_2Kingaku26X")
            Me.columnFhyo2_2Kingaku27A = MyBase.Columns("Fhyo2_2Kingaku27A")
            Me.columnFhyo2_2Kingaku27AKbn = MyBase.Columns("Fhyo2_2Kingaku27AKbn")
            Me.columnFhyo2_2Kingaku27B = MyBase.Columns("Fhyo2_2Kingaku27B")
            Me.columnFhyo2_2Kingaku27BKbn = MyBase.Columns("Fhyo2_2Kingaku27BKbn")
            Me.columnFhyo2_2Kingaku27C = MyBase.Columns("Fhyo2_2Kingaku27C")
            Me.columnFhyo2_2Kingaku27CKbn = MyBase.Columns("Fhyo2_2Kingaku27CKbn")
            Me.columnFhyo2_2Kingaku27X = MyBase.Columns("Fhyo2_2Kingaku27X")
            Me.columnFhyo2_2Kingaku28A = MyBase.Columns("Fhyo2_2Kingaku28A")
            Me.columnFhyo2_2Kingaku28B = MyBase.Columns("Fhyo2_2Kingaku28B")
            Me.columnFhyo2_2Kingaku28C = MyBase.Columns("Fhyo2_2Kingaku28C")
            Me.columnFhyo2_2Kingaku28X = MyBase.Columns("Fhyo2_2Kingaku28X")
            ' RowVersion and the two last-update columns are bound last. The order of these
            ' assignments carries no meaning, since each field is found by name, unlike the
            ' positional fill in AddT_ShzVR051Fhyo2_2IppanRow.
            Me.columnRowVersion = MyBase.Columns("RowVersion")
            Me.columnLastUpdateUserID = MyBase.Columns("LastUpdateUserID")
            Me.columnLastUpdateTime = MyBase.Columns("LastUpdateTime")
        End Sub
        
    End Class
    
End Class
