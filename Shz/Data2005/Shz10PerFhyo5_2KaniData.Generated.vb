Option Strict Off
Option Explicit On

'''<summary>
'''Shz10PerFhyo5_2KaniData の型付きデータセットのうち、他の部分にないメンバー（型付きデータセット生成の形）。
'''</summary>
Partial Public Class Shz10PerFhyo5_2KaniData
    ''' <summary>
    ''' Signature that handlers of this table's typed row events must match. The sender is the
    ''' raising object and the event argument carries the row and the DataRowAction that triggered
    ''' the event. Handlers get the typed row directly, so they need no cast from DataRow.
    ''' </summary>
    Public Delegate Sub T_Shz10PerFhyo5_2KaniRowChangeEventHandler(ByVal sender As Object, ByVal e As T_Shz10PerFhyo5_2KaniRowChangeEvent)
    
    Partial Public Class T_Shz10PerFhyo5_2KaniDataTable
        ''' <summary>
        ''' Each Column property here returns the DataColumn object held in its column field. These
        ''' objects let a caller index a row by column object, test IsNull, or pass the column to
        ''' Set*Null without repeating the column name as a string. Amount rows 6 through 13 come
        ''' only as four columns per number, with suffixes A, B, C and X, and have no companion Kbn
        ''' columns.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku6XColumn() As Global.System.Data.DataColumn
            Get
                ' The property only reads the cached field and never creates or looks up a column,
                ' so repeated calls are cheap and return the same object reference each time.
                Return Me.columnFhyo5_2Kingaku6X
            End Get
        End Property
        
        ''' <summary>
        ''' Row number 7 starts the same A, B, C, X layout that repeats unchanged through row 13.
        ''' Code that loops over these numbers can build column names from the number and suffix,
        ''' but going through these properties keeps the compiler checking each reference.
        ''' </summary>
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
        
        Public ReadOnly Property Fhyo5_2Kingaku7XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku7X
            End Get
        End Property
        
        ''' <summary>
        ''' The column object for Kingaku8A. Passing it to DataRow.IsNull(column) tells whether a
        ''' row holds DBNull.Value in this cell, without going through a typed getter and whatever
        ''' replacement it applies.
        ''' </summary>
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
        
        Public ReadOnly Property Fhyo5_2Kingaku8XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku8X
            End Get
        End Property
        
        ''' <summary>
        ''' The row 9 columns follow the row 8 pattern. When a row's value for one of these columns
        ''' is cleared with the matching Set*Null method, the change goes through this same
        ''' DataColumn object.
        ''' </summary>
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
        
        Public ReadOnly Property Fhyo5_2Kingaku9XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku9X
            End Get
        End Property
        
        ''' <summary>
        ''' Row 10 columns. The DataColumn returned here belongs to this table only, so using it to
        ''' index a row from a different table raises an ArgumentException from DataRow.
        ''' </summary>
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
        
        Public ReadOnly Property Fhyo5_2Kingaku10XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku10X
            End Get
        End Property
        
        ''' <summary>
        ''' Row 11 amounts. Like every Column property in this class, this one is read-only, so a
        ''' caller cannot swap the column object, though it can still change settings on the
        ''' DataColumn it receives.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku11AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku11A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku11BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku11B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku11CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku11C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku11XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku11X
            End Get
        End Property
        
        ''' <summary>
        ''' Row 12 amounts, same four-suffix layout as rows 6 to 13. Column properties are the way
        ''' the typed row accessors further down find the column name they index by.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku12AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku12A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku12BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku12B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku12CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku12C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku12XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku12X
            End Get
        End Property
        
        ''' <summary>
        ''' Row 13 is the last amount row in this file without companion Kbn columns. From row 14
        ''' on, each A, B and C amount has a Kbn partner.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku13AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku13A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku13BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku13B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku13CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku13C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku13XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku13X
            End Get
        End Property
        
        ''' <summary>
        ''' Row 14 starts the paired layout: each of A, B and C has an amount column followed by a
        ''' Kbn column, while X has only an amount column. For example, row 14 exposes 14A, 14AKbn,
        ''' 14B, 14BKbn, 14C, 14CKbn and 14X, which is seven columns. Rows 15 through 36 repeat this
        ''' layout except row 21.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku14AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku14A
            End Get
        End Property
        
        ''' <summary>
        ''' The Kbn partner of Kingaku14A. On the row class, the Kbn columns that appear in this
        ''' file are read through a Boolean getter and through an N-prefixed Object getter that
        ''' returns the raw cell.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku14AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku14AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku14BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku14B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku14BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku14BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku14CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku14C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku14CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku14CKbn
            End Get
        End Property
        
        ''' <summary>
        ''' X columns from row 14 onward stand alone without a Kbn partner. Code that walks the A, B
        ''' and C suffixes to read Kbn flags must not expect one for X.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku14XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku14X
            End Get
        End Property
        
        ''' <summary>
        ''' Row 15 repeats the row 14 layout of three amount and Kbn pairs plus one X amount.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku15AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku15A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku15AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku15AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku15BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku15B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku15BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku15BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku15CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku15C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku15CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku15CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku15XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku15X
            End Get
        End Property
        
        ''' <summary>
        ''' Row 16, same seven-column layout as row 14.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku16AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku16A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku16AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku16AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku16BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku16B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku16BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku16BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku16CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku16C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku16CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku16CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku16XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku16X
            End Get
        End Property
        
        ''' <summary>
        ''' Row 17, same paired layout. The Kbn column objects are distinct from the amount column
        ''' objects, so clearing one with its Set*Null method leaves the other cell as it is.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku17AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku17A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku17AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku17AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku17BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku17B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku17BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku17BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku17CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku17C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku17CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku17CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku17XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku17X
            End Get
        End Property
        
        ''' <summary>
        ''' Row 18 columns, following the row 14 pattern.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku18AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku18A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku18AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku18AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku18BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku18B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku18BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku18BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku18CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku18C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku18CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku18CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku18XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku18X
            End Get
        End Property
        
        ''' <summary>
        ''' Row 19 columns, following the row 14 pattern.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku19AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku19A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku19AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku19AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku19BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku19B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku19BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku19BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku19CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku19C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku19CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku19CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku19XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku19X
            End Get
        End Property
        
        ''' <summary>
        ''' Row 20 columns. The next row number adds a Minashi column in front of each suffix.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku20AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku20A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku20AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku20AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku20BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku20B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku20BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku20BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku20CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku20C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku20CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku20CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku20XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku20X
            End Get
        End Property
        
        ''' <summary>
        ''' Row 21 differs from its neighbours: each of A, B, C and X is preceded by a Minashi
        ''' column, then comes the amount, and A, B and C also have a Kbn column. That gives eleven
        ''' columns for row 21: four Minashi, four amounts and three Kbn.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku21AMinashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku21AMinashi
            End Get
        End Property
        
        ''' <summary>
        ''' The plain Kingaku21A amount, separate from the Kingaku21AMinashi column just before it.
        ''' Each has its own DataColumn and can be null or set independently.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku21AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku21A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku21AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku21AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku21BMinashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku21BMinashi
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku21BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku21B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku21BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku21BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku21CMinashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku21CMinashi
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku21CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku21C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku21CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku21CKbn
            End Get
        End Property
        
        ''' <summary>
        ''' The X Minashi column. Like the other X columns, it has no Kbn partner, while the X
        ''' amount that follows does have its own Minashi column.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku21XMinashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku21XMinashi
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku21XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku21X
            End Get
        End Property
        
        ''' <summary>
        ''' Row 22 returns to the row 14 layout with no Minashi columns.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku22AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku22A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku22AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku22AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku22BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku22B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku22BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku22BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku22CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku22C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku22CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku22CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku22XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku22X
            End Get
        End Property
        
        ''' <summary>
        ''' Row 23 columns, row 14 layout.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku23AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku23A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku23AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku23AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku23BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku23B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku23BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku23BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku23CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku23C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku23CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku23CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku23XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku23X
            End Get
        End Property
        
        ''' <summary>
        ''' Row 24 columns, row 14 layout.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku24AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku24A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku24AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku24AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku24BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku24B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku24BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku24BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku24CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku24C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku24CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku24CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku24XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku24X
            End Get
        End Property
        
        ''' <summary>
        ''' Row 25 columns, row 14 layout.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku25AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku25A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku25AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku25AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku25BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku25B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku25BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku25BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku25CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku25C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku25CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku25CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku25XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku25X
            End Get
        End Property
        
        ''' <summary>
        ''' Row 26 columns, row 14 layout.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku26AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku26A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku26AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku26AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku26BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku26B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku26BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku26BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku26CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku26C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku26CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku26CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku26XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku26X
            End Get
        End Property
        
        ''' <summary>
        ''' Row 27 columns, row 14 layout.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku27AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku27A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku27AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku27AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku27BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku27B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku27BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku27BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku27CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku27C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku27CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku27CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku27XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku27X
            End Get
        End Property
        
        ''' <summary>
        ''' Row 28 columns, row 14 layout.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku28AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku28A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku28AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku28AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku28BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku28B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku28BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku28BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku28CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku28C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku28CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku28CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku28XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku28X
            End Get
        End Property
        
        ''' <summary>
        ''' Row 29 columns, row 14 layout.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku29AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku29A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku29AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku29AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku29BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku29B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku29BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku29BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku29CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku29C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku29CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku29CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku29XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku29X
            End Get
        End Property
        
        ''' <summary>
        ''' Row 30 columns, row 14 layout.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku30AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku30A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku30AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku30AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku30BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku30B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku30BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku30BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku30CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku30C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku30CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku30CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku30XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku30X
            End Get
        End Property
        
        ''' <summary>
        ''' Row 31 columns. The table exposes a 31C column and its Kbn partner here, even though the
        ''' row class offers null-setters only for the 31 A, B and X amounts.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku31AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku31A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku31AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku31AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku31BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku31B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku31BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku31BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku31CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku31C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku31CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku31CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku31XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku31X
            End Get
        End Property
        
        ''' <summary>
        ''' Row 32 columns, same seven-column layout as row 14.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku32AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku32A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku32AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku32AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku32BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku32B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku32BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku32BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku32CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku32C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku32CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku32CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku32XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku32X
            End Get
        End Property
        
        ''' <summary>
        ''' Row 33 columns, same layout as row 14, with null-setters for all four amounts on the row
        ''' class.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku33AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku33A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku33AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku33AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku33BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku33B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku33BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku33BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku33CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku33C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku33CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku33CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku33XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku33X
            End Get
        End Property
        
        ''' <summary>
        ''' Row 34 columns, same seven-column layout as row 14.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku34AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku34A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku34AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku34AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku34BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku34B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku34BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku34BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku34CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku34C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku34CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku34CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku34XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku34X
            End Get
        End Property
        
        ''' <summary>
        ''' Row 35 columns, row 14 layout.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku35AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku35A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku35AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku35AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku35BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku35B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku35BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku35BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku35CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku35C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku35CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku35CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku35XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku35X
            End Get
        End Property
        
        ''' <summary>
        ''' Row 36 columns, the last row number laid out like row 14.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku36AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku36A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku36AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku36AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku36BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku36B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku36BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku36BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku36CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku36C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku36CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku36CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku36XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku36X
            End Get
        End Property
        
        ''' <summary>
        ''' Row 37 adds Keisanshiki columns: for each of A, B, C and X there is a Keisanshiki column
        ''' with a Kbn partner, then an amount column. A, B and C amounts also have a Kbn partner,
        ''' and X does not. That makes fifteen columns for row 37.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Keisanshiki37AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Keisanshiki37A
            End Get
        End Property
        
        ''' <summary>
        ''' Kbn partner of the Keisanshiki 37A column. It is separate from Kingaku37AKbn, so a row
        ''' can carry different flag values for the Keisanshiki and the amount of the same suffix.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Keisanshiki37AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Keisanshiki37AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku37AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku37A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku37AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku37AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Keisanshiki37BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Keisanshiki37B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Keisanshiki37BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Keisanshiki37BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku37BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku37B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku37BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku37BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Keisanshiki37CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Keisanshiki37C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Keisanshiki37CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Keisanshiki37CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku37CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku37C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_2Kingaku37CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku37CKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Keisanshiki column for suffix X. On the row class it is read as a String through
        ''' NullReplace.NStr, and it is the one column in this file with an IsNull test method.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Keisanshiki37XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Keisanshiki37X
            End Get
        End Property
        
        ''' <summary>
        ''' Kbn partner of Keisanshiki37X. It has no amount-side counterpart, because Kingaku37X has
        ''' no Kbn column.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Keisanshiki37XKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Keisanshiki37XKbn
            End Get
        End Property
        
        ''' <summary>
        ''' The X amount for row 37. The row class gives it a Decimal getter, an Object getter and a
        ''' null-setter.
        ''' </summary>
        Public ReadOnly Property Fhyo5_2Kingaku37XColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_2Kingaku37X
            End Get
        End Property
        
        ''' <summary>
        ''' Column for the row's version bytes. The row class reads it as a Byte array and turns a
        ''' failed cast into a StrongTypingException instead of replacing the null.
        ''' </summary>
        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property
        
        ''' <summary>
        ''' Column holding the ID of the last updating user. The row class reads it as a String
        ''' through NullReplace.NStr.
        ''' </summary>
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property
        
        ''' <summary>
        ''' Column holding the time of the last update. The row class reads it as a Date and, like
        ''' RowVersion, reports a failed cast as a StrongTypingException.
        ''' </summary>
        Public ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.Count counts every row in the collection, including rows marked Deleted that stay
        ''' in the collection until AcceptChanges. For example, with three rows and one of them
        ''' deleted, Count stays 3 until the changes are accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default indexer, so callers can write table(i) to get a typed row. Valid indexes run
        ''' from 0 to Count - 1. With three rows, index 3 raises IndexOutOfRangeException from the
        ''' Rows collection before any cast happens.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_Shz10PerFhyo5_2KaniRow
            Get
                ' The cast succeeds for rows this table created as its typed row class. A row of
                ' another DataRow type in the collection would make CType raise
                ' InvalidCastException.
                Return CType(Me.Rows(index),T_Shz10PerFhyo5_2KaniRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Adds a detached row to this table. The row should come from this table's own row
        ''' factory, because DataRowCollection.Add rejects a row that already belongs to this or
        ''' another table with an ArgumentException. After a successful add, the row's RowState is
        ''' Added.
        ''' </summary>
        Public Sub AddT_Shz10PerFhyo5_2KaniRow(ByVal row As T_Shz10PerFhyo5_2KaniRow)
            ' Adding the row raises the table's row-changed events and checks any constraints the
            ' table carries, so a handler or constraint failure surfaces here as an exception and
            ' the row is not added.
            Me.Rows.Add(row)
        End Sub
    End Class
    
    Partial Public Class T_Shz10PerFhyo5_2KaniRow
        ''' <summary>
        ''' Typed Decimal access to the Kingaku37C cell. It reads and writes the same cell as the
        ''' N-prefixed Object properties use for their columns, so a write through either form is
        ''' seen by both.
        ''' </summary>
        Public Property Fhyo5_2Kingaku37C() As Decimal
            Get
                ' The raw cell is fetched by column name and passed to NullReplace.NDec, and the
                ' getter returns NDec's Decimal result. Unlike RowVersion and LastUpdateTime
                ' below, there is no try/catch here, so how a DBNull cell is turned into a Decimal
                ' is decided inside NDec.
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku37CColumn.ColumnName))
            End Get
            Set
                ' Assigning through the DataRow indexer converts the value to the column's
                ' DataType, raises column-change events and, on an Unchanged row, changes RowState
                ' to Modified. A value the column type cannot accept makes DataRow raise
                ' ArgumentException.
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku37CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Object-typed access to Kingaku37CKbn. The getter returns the stored cell as it is,
        ''' including DBNull.Value, so a caller can tell a null cell from a stored False. The setter
        ''' accepts DBNull.Value as well as ordinary values.
        ''' </summary>
        Public Property NFhyo5_2Kingaku37CKbn() As Object
            Get
                ' No conversion is applied here. This getter and the Boolean Fhyo5_2Kingaku37CKbn
                ' below read the same cell, but only this one shows a null cell as DBNull.Value.
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku37CKbnColumn.ColumnName)
            End Get
            Set
                ' Writing DBNull.Value here has the same effect on the cell as a null-setter
                ' would. Writing a non-Boolean value depends on DataRow converting it to the
                ' column's type.
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku37CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of Kingaku37CKbn. Reading goes through NullReplace.NBool, so a null cell is
        ''' returned as whatever Boolean NBool maps it to. To keep the difference between null and
        ''' False, use NFhyo5_2Kingaku37CKbn instead.
        ''' </summary>
        Public Property Fhyo5_2Kingaku37CKbn() As Boolean
            Get
                ' The name lookup happens on every read: the column object's ColumnName is used to
                ' index the row, rather than the DataColumn itself.
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku37CKbnColumn.ColumnName))
            End Get
            Set
                ' The Boolean is boxed and stored into the same cell that NFhyo5_2Kingaku37CKbn
                ' reads. After this set, that Object getter returns the boxed Boolean instead of
                ' DBNull.Value.
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku37CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Object access to Keisanshiki37X. It is the counterpart of the String getter below
        ''' when the caller needs to know whether the cell holds DBNull.Value.
        ''' </summary>
        Public Property NFhyo5_2Keisanshiki37X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Keisanshiki37XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Keisanshiki37XColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of Keisanshiki37X. The raw cell passes through NullReplace.NStr, so a DBNull
        ''' cell is returned as whatever NStr substitutes. IsFhyo5_2Keisanshiki37XNull is the direct
        ''' test for a stored null.
        ''' </summary>
        Public Property Fhyo5_2Keisanshiki37X() As String
            Get
                ' Because the null replacement happens on read only, reading this property and
                ' writing the result back can change a null cell into a non-null value.
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Keisanshiki37XColumn.ColumnName))
            End Get
            Set
                ' Assigning Nothing through this String setter is handled by DataRow's own
                ' conversion for the column type. To store a database null explicitly, use
                ' SetFhyo5_2Keisanshiki37XNull or write DBNull.Value through
                ' NFhyo5_2Keisanshiki37X.
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Keisanshiki37XColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Object access to Keisanshiki37XKbn, returning DBNull.Value when the cell is null.
        ''' </summary>
        Public Property NFhyo5_2Keisanshiki37XKbn() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Keisanshiki37XKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Keisanshiki37XKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean view of Keisanshiki37XKbn through NullReplace.NBool. Like the other Boolean Kbn
        ''' getters, it cannot tell a null cell from whatever Boolean NBool returns for it.
        ''' </summary>
        Public Property Fhyo5_2Keisanshiki37XKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Keisanshiki37XKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Keisanshiki37XKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Object access to Kingaku37X. Pair it with SetFhyo5_2Kingaku37XNull: after that call
        ''' this getter returns DBNull.Value, while the Decimal getter below returns NDec's
        ''' substitute.
        ''' </summary>
        Public Property NFhyo5_2Kingaku37X() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku37XColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku37XColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal view of Kingaku37X through NullReplace.NDec, reading the same cell as
        ''' NFhyo5_2Kingaku37X.
        ''' </summary>
        Public Property Fhyo5_2Kingaku37X() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku37XColumn.ColumnName))
            End Get
            Set
                ' The Decimal is stored into the cell; on a row that is Unchanged, this marks the
                ' row Modified.
                Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku37XColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Object access to the row-version cell. It returns DBNull.Value for a row whose
        ''' version has not been filled in, so it can be tested before calling RowVersion, which
        ''' throws in that case.
        ''' </summary>
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Byte-array view of the row-version cell. Unlike the amount properties, there is no null
        ''' replacement: a value that cannot be cast to Byte() produces a StrongTypingException.
        ''' </summary>
        Public Property RowVersion() As Byte()
            Get
                Try 
                    ' CType on a boxed DBNull.Value to Byte() raises InvalidCastException, and the
                    ' catch below turns it into the typed-dataset exception. A cell already
                    ' holding a Byte array is returned as it is.
                    Return CType(Me(Me.tableT_Shz10PerFhyo5_2Kani.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    ' The InvalidCastException is kept as the inner exception, so the original
                    ' cast failure stays visible to whoever catches the StrongTypingException.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Stores the array reference into the cell through the DataRow indexer, with the
                ' usual column-change events and RowState update.
                Me(Me.tableT_Shz10PerFhyo5_2Kani.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Object access to LastUpdateUserID, showing a null cell as DBNull.Value.
        ''' </summary>
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String view of LastUpdateUserID through NullReplace.NStr. Because of that replacement,
        ''' this getter does not throw the way LastUpdateTime does for a null cell.
        ''' </summary>
        Public Property LastUpdateUserID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_Shz10PerFhyo5_2Kani.LastUpdateUserIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw Object access to LastUpdateTime. Test it for DBNull.Value before reading the Date
        ''' property, which throws on a null cell.
        ''' </summary>
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_Shz10PerFhyo5_2Kani.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_Shz10PerFhyo5_2Kani.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date view of the last-update cell, with no null replacement: a null cell ends in
        ''' StrongTypingException instead of a default Date.
        ''' </summary>
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    ' Under Option Strict Off, CType from Object to Date is a late-bound
                    ' conversion. A boxed Date returns directly, and DBNull.Value fails with
                    ' InvalidCastException, which the catch handles.
                    Return CType(Me(Me.tableT_Shz10PerFhyo5_2Kani.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    ' Wraps the cast failure as StrongTypingException with the original
                    ' InvalidCastException kept as the inner exception.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_Shz10PerFhyo5_2Kani' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The Date is boxed and stored into the cell through the DataRow indexer.
                Me(Me.tableT_Shz10PerFhyo5_2Kani.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each Set*Null method writes DBNull.Value into one cell, indexing the row by DataColumn
        ''' object instead of by name. If that column disallows nulls, DataRow raises
        ''' NoNullAllowedException and the cell keeps its value. Otherwise the Object getter for
        ''' that column returns DBNull.Value afterwards, and the typed getter returns its
        ''' NullReplace substitute.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku1ANull()
            ' Convert.DBNull is the same singleton as DBNull.Value, so IsNull on this column
            ' returns True after this assignment.
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku1AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Kingaku1B. The Kingaku1 to Kingaku5 null-setters work on columns whose Column
        ''' properties are not part of this file's listing, but the row reaches them through the
        ''' same table reference.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku1BNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku1BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku1CNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku1CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears the X amount of row 1. Like the A, B and C setters, it changes only this one
        ''' cell.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku1XNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku1XColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null-setters for rows 2 through 13 cover the four suffixes A, B, C and X. Calling
        ''' several in a row changes each cell separately, and each assignment raises its own
        ''' column-change events.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku2ANull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku2AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku2BNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku2BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku2CNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku2CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku2XNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku2XColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Row 3 null-setters. Clearing a cell on an Unchanged row marks it Modified, so a later
        ''' RejectChanges brings back the earlier value.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku3ANull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku3AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku3BNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku3BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku3CNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku3CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku3XNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku3XColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Row 4 null-setters, same pattern.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku4ANull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku4AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku4BNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku4BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku4CNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku4CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku4XNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku4XColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Row 5 null-setters, same pattern.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku5ANull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku5AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku5BNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku5BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku5CNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku5CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku5XNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku5XColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Row 6 null-setters, which clear the cells whose columns start the table's Column
        ''' properties in this file.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku6ANull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku6AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku6BNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku6BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku6CNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku6CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku6XNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku6XColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Row 7 null-setters, matching Fhyo5_2Kingaku7AColumn through Fhyo5_2Kingaku7XColumn.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku7ANull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku7AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku7BNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku7BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku7CNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku7CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku7XNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku7XColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Row 8 null-setters.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku8ANull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku8AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku8BNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku8BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku8CNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku8CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku8XNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku8XColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Row 9 null-setters.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku9ANull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku9AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku9BNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku9BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku9CNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku9CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku9XNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku9XColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Row 10 null-setters.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku10ANull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku10AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku10BNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku10BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku10CNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku10CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku10XNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku10XColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Row 11 null-setters.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku11ANull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku11AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku11BNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku11BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku11CNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku11CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku11XNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku11XColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Row 12 null-setters.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku12ANull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku12AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku12BNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku12BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku12CNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku12CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku12XNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku12XColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Row 13 null-setters.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku13ANull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku13AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku13BNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku13BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku13CNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku13CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku13XNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku13XColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' From row 14 on, the null-setters shown clear amount cells only. The Kbn partners keep
        ''' their values, so clearing 14A leaves 14AKbn as it was.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku14ANull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku14AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku14BNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku14BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku14CNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku14CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku14XNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku14XColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Row 15 null-setters, which clear amounts and leave the Kbn cells alone.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku15ANull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku15AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku15BNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku15BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku15CNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku15CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku15XNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku15XColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Row 16 null-setters.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku16ANull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku16AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku16BNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku16BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku16CNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku16CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku16XNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku16XColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Row 17 null-setters.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku17ANull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku17AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku17BNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku17BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku17CNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku17CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku17XNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku17XColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Row 18 null-setters.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku18ANull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku18AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku18BNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku18BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku18CNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku18CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku18XNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku18XColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Row 19 null-setters.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku19ANull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku19AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku19BNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku19BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku19CNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku19CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku19XNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku19XColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Row 20 null-setters.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku20ANull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku20AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku20BNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku20BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku20CNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku20CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku20XNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku20XColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Row 21 has separate null-setters for the Minashi and plain amount cells of each suffix.
        ''' Clearing 21AMinashi leaves Kingaku21A untouched, and the reverse holds too.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku21AMinashiNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21AMinashiColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears the plain Kingaku21A amount, independent of its Minashi column and its Kbn
        ''' partner.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku21ANull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears the B Minashi cell of row 21.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku21BMinashiNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21BMinashiColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku21BNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears the C Minashi cell of row 21.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku21CMinashiNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21CMinashiColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku21CNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears the plain Kingaku21X amount. Kingaku21XMinashi keeps whatever value it holds.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku21XNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku21XColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Row 22 null-setters.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku22ANull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku22AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku22BNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku22BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku22CNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku22CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku22XNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku22XColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Row 23 null-setters.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku23ANull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku23AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku23BNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku23BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku23CNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku23CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku23XNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku23XColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Row 24 null-setters.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku24ANull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku24AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku24BNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku24BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku24CNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku24CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku24XNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku24XColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Row 25 null-setters.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku25ANull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku25AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku25BNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku25BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku25CNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku25CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku25XNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku25XColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Row 26 null-setters.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku26ANull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku26AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku26BNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku26BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku26CNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku26CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku26XNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku26XColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Row 27 null-setters.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku27ANull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku27AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku27BNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku27BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku27CNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku27CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku27XNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku27XColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Row 28 null-setters.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku28ANull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku28AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku28BNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku28BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku28CNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku28CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku28XNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku28XColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Row 29 null-setters.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku29ANull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku29AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku29BNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku29BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku29CNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku29CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku29XNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku29XColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Row 30 null-setters.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku30ANull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku30AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku30BNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku30BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku30CNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku30CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku30XNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku30XColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The row 31 null-setters clear the A, B and X amounts. The 31C amount column exists on
        ''' the table but is changed only through other means, such as indexing the row with
        ''' Fhyo5_2Kingaku31CColumn.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku31ANull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku31AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku31BNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku31BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku31XNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku31XColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The row 32 null-setters cover A, B and X. The 32C cell can be cleared by writing
        ''' DBNull.Value through its DataColumn.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku32ANull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku32AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku32BNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku32BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku32XNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku32XColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The row 33 null-setters cover all four suffixes, A, B, C and X.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku33ANull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku33AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku33BNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku33BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku33CNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku33CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku33XNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku33XColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The row 34 null-setters cover A, B and X.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku34ANull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku34AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku34BNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku34BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku34XNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku34XColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Row 35 null-setters, all four suffixes.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku35ANull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku35AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku35BNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku35BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku35CNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku35CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku35XNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku35XColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Row 36 null-setters, all four suffixes.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku36ANull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku36AColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku36BNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku36BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku36CNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku36CColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku36XNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku36XColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears the Keisanshiki 37A cell. The Kingaku37A amount has its own setter next, and
        ''' neither call touches the Kbn partners.
        ''' </summary>
        Public Sub SetFhyo5_2Keisanshiki37ANull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Keisanshiki37AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears the Kingaku37A amount only.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku37ANull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku37AColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears the Keisanshiki 37B cell.
        ''' </summary>
        Public Sub SetFhyo5_2Keisanshiki37BNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Keisanshiki37BColumn) = Global.System.Convert.DBNull
        End Sub
        
        Public Sub SetFhyo5_2Kingaku37BNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku37BColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears the Keisanshiki 37C cell.
        ''' </summary>
        Public Sub SetFhyo5_2Keisanshiki37CNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Keisanshiki37CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Kingaku37C. Afterwards the Decimal property Fhyo5_2Kingaku37C returns NDec's
        ''' substitute, while the raw cell holds DBNull.Value.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku37CNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku37CColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when the Keisanshiki37X cell holds DBNull.Value. This is needed because the String
        ''' getter passes the cell through NullReplace.NStr and cannot show a stored null on its
        ''' own.
        ''' </summary>
        Public Function IsFhyo5_2Keisanshiki37XNull() As Boolean
            ' DataRow.IsNull with a DataColumn checks the current version of the cell. On a row
            ' marked Deleted, the current version is not available and DataRow raises an
            ' exception.
            Return Me.IsNull(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Keisanshiki37XColumn)
        End Function
        
        ''' <summary>
        ''' Sets Keisanshiki37X to null. Right after this call, IsFhyo5_2Keisanshiki37XNull returns
        ''' True, unless the column disallows nulls and the assignment throws.
        ''' </summary>
        Public Sub SetFhyo5_2Keisanshiki37XNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Keisanshiki37XColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clears Kingaku37X. It is the last null-setter here and leaves the Kbn flags of row 37
        ''' unchanged.
        ''' </summary>
        Public Sub SetFhyo5_2Kingaku37XNull()
            Me(Me.tableT_Shz10PerFhyo5_2Kani.Fhyo5_2Kingaku37XColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    ''' <summary>
    ''' Event argument type for this table's typed row events. It holds the affected row and the
    ''' DataRowAction, such as Add, Change or Delete, and exposes both read-only. It is the argument
    ''' type named by the delegate declared at the top of the outer class.
    ''' </summary>
    Public Class T_Shz10PerFhyo5_2KaniRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row the event is about. It is set once in the constructor and returned by Row.
        ''' </summary>
        Private eventRow As T_Shz10PerFhyo5_2KaniRow
        
        ''' <summary>
        ''' The action reported with the event. It is set once in the constructor and returned by
        ''' Action.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Both values are stored as given, with no check. A Nothing row is kept as Nothing and
        ''' later returned by Row.
        ''' </summary>
        Public Sub New(ByVal row As T_Shz10PerFhyo5_2KaniRow, ByVal action As Global.System.Data.DataRowAction)
            ' Runs the EventArgs constructor before the fields are assigned.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the same row object the event was raised for. Changes made through it in a
        ''' handler affect the row in the table.
        ''' </summary>
        Public ReadOnly Property Row() As T_Shz10PerFhyo5_2KaniRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the DataRowAction given to the constructor, which a handler can use to react
        ''' differently to, for example, Add and Delete.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
