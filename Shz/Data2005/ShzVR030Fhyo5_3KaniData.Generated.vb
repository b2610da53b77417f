Option Strict Off
Option Explicit On

'''<summary>
'''ShzVR030Fhyo5_3KaniData の型付きデータセットのうち、他の部分にないメンバー（型付きデータセット生成の形）。
'''</summary>
Partial Public Class ShzVR030Fhyo5_3KaniData
    Public Delegate Sub T_ShzVR030Fhyo5_3KaniRowChangeEventHandler(ByVal sender As Object, ByVal e As T_ShzVR030Fhyo5_3KaniRowChangeEvent)
    
    Partial Public Class T_ShzVR030Fhyo5_3KaniDataTable
        ''' <summary>
        ''' Each column property in this table returns the DataColumn held in its backing field as
        ''' it is, with no lookup by name. The row accessors below call these properties and then
        ''' use ColumnName to reach their cell. Pointing a property at a different field therefore
        ''' silently redirects every row accessor that goes through it. The returned object is the
        ''' table's live column, so changing its settings changes the table's schema for every row.
        ''' </summary>
        Public ReadOnly Property Fhyo5_3Kingaku1CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku1C
            End Get
        End Property
        
        ''' <summary>
        ''' Row 2 has the plain shape of three amount columns with suffixes A, B and C and no
        ''' companion column. Rows 3, 4, 5 and 13 repeat this same three-column pattern.
        ''' </summary>
        Public ReadOnly Property Fhyo5_3Kingaku2AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku2A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku2BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku2B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku2CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku2C
            End Get
        End Property
        
        ''' <summary>
        ''' Row 3 repeats row 2's A/B/C shape. Code that walks the rows by number can build the same
        ''' three property names for each.
        ''' </summary>
        Public ReadOnly Property Fhyo5_3Kingaku3AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku3A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku3BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku3B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku3CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku3C
            End Get
        End Property
        
        ''' <summary>
        ''' Row 4 has the same three amount columns as rows 2 and 3, with no Kbn, Wariai or Minashi
        ''' partner.
        ''' </summary>
        Public ReadOnly Property Fhyo5_3Kingaku4AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku4A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku4BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku4B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku4CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku4C
            End Get
        End Property
        
        ''' <summary>
        ''' Row 5 is the last plain A/B/C row before the flagged rows begin at row 6.
        ''' </summary>
        Public ReadOnly Property Fhyo5_3Kingaku5AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku5A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku5BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku5B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku5CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku5C
            End Get
        End Property
        
        ''' <summary>
        ''' Row 6 is the first where A and B each have a Kbn column placed right after the amount.
        ''' For row 37, the row class reads these Kbn columns as Boolean through NBool and the
        ''' amounts as Decimal through NDec. The same pairing of an amount with its following Kbn
        ''' column appears here.
        ''' </summary>
        Public ReadOnly Property Fhyo5_3Kingaku6AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku6A
            End Get
        End Property
        
        ''' <summary>
        ''' AKbn sits between 6A and 6B. Any code that relies on column order, such as positional
        ''' import or export, must keep this interleaving.
        ''' </summary>
        Public ReadOnly Property Fhyo5_3Kingaku6AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku6AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku6BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku6B
            End Get
        End Property
        
        ''' <summary>
        ''' Row 6 has no Kbn for C. Only A and B carry a partner column in this row.
        ''' </summary>
        Public ReadOnly Property Fhyo5_3Kingaku6BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku6BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku6CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku6C
            End Get
        End Property
        
        ''' <summary>
        ''' Rows 7 through 12 share one shape: A, B and C, then CWariai and CWariaiKbn after C. In
        ''' these rows, A and B have no Kbn partner, which is the reverse of row 6 and rows 14 to
        ''' 37.
        ''' </summary>
        Public ReadOnly Property Fhyo5_3Kingaku7AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku7A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku7BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku7B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku7CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku7C
            End Get
        End Property
        
        ''' <summary>
        ''' CWariai comes after the 7C amount and is followed by its own Kbn. In this pair the Kbn
        ''' belongs to CWariai, not to the A or B amounts.
        ''' </summary>
        Public ReadOnly Property Fhyo5_3Kingaku7CWariaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku7CWariai
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku7CWariaiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku7CWariaiKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Row 8 repeats row 7's layout, so CWariai and CWariaiKbn again follow 8C.
        ''' </summary>
        Public ReadOnly Property Fhyo5_3Kingaku8AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku8A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku8BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku8B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku8CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku8C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku8CWariaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku8CWariai
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku8CWariaiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku8CWariaiKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Row 9 has the same five columns as rows 7 and 8: three amounts plus the CWariai pair.
        ''' </summary>
        Public ReadOnly Property Fhyo5_3Kingaku9AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku9A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku9BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku9B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku9CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku9C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku9CWariaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku9CWariai
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku9CWariaiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku9CWariaiKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Row 10 keeps the CWariai pattern of rows 7 to 9.
        ''' </summary>
        Public ReadOnly Property Fhyo5_3Kingaku10AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku10A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku10BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku10B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku10CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku10C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku10CWariaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku10CWariai
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku10CWariaiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku10CWariaiKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Row 11 is the second-to-last row with a CWariai pair.
        ''' </summary>
        Public ReadOnly Property Fhyo5_3Kingaku11AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku11A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku11BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku11B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku11CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku11C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku11CWariaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku11CWariai
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku11CWariaiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku11CWariaiKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Row 12 is the last row with CWariai and CWariaiKbn. From row 13 on, no column with
        ''' Wariai in its name appears.
        ''' </summary>
        Public ReadOnly Property Fhyo5_3Kingaku12AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku12A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku12BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku12B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku12CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku12C
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku12CWariaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku12CWariai
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku12CWariaiKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku12CWariaiKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Row 13 returns to the three-column A/B/C shape of rows 2 to 5, with no companion
        ''' columns.
        ''' </summary>
        Public ReadOnly Property Fhyo5_3Kingaku13AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku13A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku13BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku13B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku13CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku13C
            End Get
        End Property
        
        ''' <summary>
        ''' From row 14 through row 37, A and B each have a Kbn partner while C has none. Rows 21
        ''' and 37 differ only in the extra columns placed before C.
        ''' </summary>
        Public ReadOnly Property Fhyo5_3Kingaku14AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku14A
            End Get
        End Property
        
        ''' <summary>
        ''' Like row 6, 14AKbn directly follows 14A, and the B pair follows the same way.
        ''' </summary>
        Public ReadOnly Property Fhyo5_3Kingaku14AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku14AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku14BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku14B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku14BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku14BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku14CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku14C
            End Get
        End Property
        
        ''' <summary>
        ''' Row 15 repeats row 14's five columns: A, AKbn, B, BKbn, C.
        ''' </summary>
        Public ReadOnly Property Fhyo5_3Kingaku15AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku15A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku15AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku15AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku15BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku15B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku15BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku15BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku15CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku15C
            End Get
        End Property
        
        ''' <summary>
        ''' Row 16 keeps the A/AKbn/B/BKbn/C shape.
        ''' </summary>
        Public ReadOnly Property Fhyo5_3Kingaku16AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku16A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku16AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku16AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku16BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku16B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku16BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku16BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku16CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku16C
            End Get
        End Property
        
        ''' <summary>
        ''' Row 17 has the same layout as rows 14 to 16.
        ''' </summary>
        Public ReadOnly Property Fhyo5_3Kingaku17AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku17A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku17AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku17AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku17BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku17B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku17BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku17BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku17CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku17C
            End Get
        End Property
        
        ''' <summary>
        ''' Row 18 follows the same five-column pattern.
        ''' </summary>
        Public ReadOnly Property Fhyo5_3Kingaku18AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku18A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku18AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku18AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku18BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku18B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku18BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku18BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku18CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku18C
            End Get
        End Property
        
        ''' <summary>
        ''' Row 19 repeats the flagged A and B amounts and an unflagged C.
        ''' </summary>
        Public ReadOnly Property Fhyo5_3Kingaku19AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku19A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku19AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku19AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku19BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku19B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku19BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku19BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku19CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku19C
            End Get
        End Property
        
        ''' <summary>
        ''' Row 20 has the same shape as row 19.
        ''' </summary>
        Public ReadOnly Property Fhyo5_3Kingaku20AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku20A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku20AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku20AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku20BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku20B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku20BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku20BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku20CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku20C
            End Get
        End Property
        
        ''' <summary>
        ''' Row 21 starts with the usual A/AKbn/B/BKbn columns but adds one column before its C
        ''' amount.
        ''' </summary>
        Public ReadOnly Property Fhyo5_3Kingaku21AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku21A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku21AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku21AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku21BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku21B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku21BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku21BKbn
            End Get
        End Property
        
        ''' <summary>
        ''' CMinashi exists only on row 21 and is ordered ahead of 21C. It is the only column with
        ''' Minashi in its name, so code looping over rows must handle it as a special case.
        ''' </summary>
        Public ReadOnly Property Fhyo5_3Kingaku21CMinashiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku21CMinashi
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku21CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku21C
            End Get
        End Property
        
        ''' <summary>
        ''' Row 22 goes back to the five-column shape of rows 14 to 20.
        ''' </summary>
        Public ReadOnly Property Fhyo5_3Kingaku22AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku22A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku22AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku22AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku22BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku22B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku22BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku22BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku22CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku22C
            End Get
        End Property
        
        ''' <summary>
        ''' Row 23 repeats the A/AKbn/B/BKbn/C layout.
        ''' </summary>
        Public ReadOnly Property Fhyo5_3Kingaku23AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku23A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku23AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku23AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku23BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku23B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku23BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku23BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku23CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku23C
            End Get
        End Property
        
        ''' <summary>
        ''' Row 24 follows the same pattern.
        ''' </summary>
        Public ReadOnly Property Fhyo5_3Kingaku24AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku24A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku24AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku24AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku24BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku24B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku24BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku24BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku24CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku24C
            End Get
        End Property
        
        ''' <summary>
        ''' Row 25 follows the same pattern.
        ''' </summary>
        Public ReadOnly Property Fhyo5_3Kingaku25AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku25A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku25AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku25AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku25BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku25B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku25BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku25BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku25CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku25C
            End Get
        End Property
        
        ''' <summary>
        ''' Row 26 follows the same pattern.
        ''' </summary>
        Public ReadOnly Property Fhyo5_3Kingaku26AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku26A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku26AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku26AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku26BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku26B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku26BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku26BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku26CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku26C
            End Get
        End Property
        
        ''' <summary>
        ''' Row 27 follows the same pattern.
        ''' </summary>
        Public ReadOnly Property Fhyo5_3Kingaku27AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku27A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku27AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku27AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku27BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku27B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku27BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku27BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku27CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku27C
            End Get
        End Property
        
        ''' <summary>
        ''' Row 28 follows the same pattern.
        ''' </summary>
        Public ReadOnly Property Fhyo5_3Kingaku28AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku28A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku28AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku28AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku28BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku28B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku28BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku28BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku28CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku28C
            End Get
        End Property
        
        ''' <summary>
        ''' Row 29 follows the same pattern.
        ''' </summary>
        Public ReadOnly Property Fhyo5_3Kingaku29AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku29A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku29AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku29AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku29BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku29B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku29BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku29BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku29CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku29C
            End Get
        End Property
        
        ''' <summary>
        ''' Row 30 follows the same pattern.
        ''' </summary>
        Public ReadOnly Property Fhyo5_3Kingaku30AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku30A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku30AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku30AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku30BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku30B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku30BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku30BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku30CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku30C
            End Get
        End Property
        
        ''' <summary>
        ''' Row 31 follows the same pattern.
        ''' </summary>
        Public ReadOnly Property Fhyo5_3Kingaku31AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku31A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku31AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku31AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku31BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku31B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku31BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku31BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku31CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku31C
            End Get
        End Property
        
        ''' <summary>
        ''' Row 32 follows the same pattern.
        ''' </summary>
        Public ReadOnly Property Fhyo5_3Kingaku32AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku32A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku32AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku32AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku32BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku32B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku32BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku32BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku32CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku32C
            End Get
        End Property
        
        ''' <summary>
        ''' Row 33 follows the same pattern.
        ''' </summary>
        Public ReadOnly Property Fhyo5_3Kingaku33AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku33A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku33AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku33AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku33BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku33B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku33BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku33BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku33CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku33C
            End Get
        End Property
        
        ''' <summary>
        ''' Row 34 follows the same pattern.
        ''' </summary>
        Public ReadOnly Property Fhyo5_3Kingaku34AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku34A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku34AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku34AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku34BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku34B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku34BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku34BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku34CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku34C
            End Get
        End Property
        
        ''' <summary>
        ''' Row 35 follows the same pattern.
        ''' </summary>
        Public ReadOnly Property Fhyo5_3Kingaku35AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku35A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku35AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku35AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku35BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku35B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku35BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku35BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku35CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku35C
            End Get
        End Property
        
        ''' <summary>
        ''' Row 36 is the last row with exactly the five-column A/AKbn/B/BKbn/C shape.
        ''' </summary>
        Public ReadOnly Property Fhyo5_3Kingaku36AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku36A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku36AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku36AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku36BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku36B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku36BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku36BKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku36CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku36C
            End Get
        End Property
        
        ''' <summary>
        ''' Row 37 is the last numbered row. Its A and B columns are paired with Kbn flags as in
        ''' rows 14 to 36.
        ''' </summary>
        Public ReadOnly Property Fhyo5_3Kingaku37AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku37A
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku37AKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku37AKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku37BColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku37B
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku37BKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku37BKbn
            End Get
        End Property
        
        ''' <summary>
        ''' Keisanshiki37C appears only here. The row class reads it as a String through NStr, and
        ''' reads Keisanshiki37CKbn as a Boolean. Both sit ahead of the 37C amount, which is read as
        ''' a Decimal.
        ''' </summary>
        Public ReadOnly Property Fhyo5_3Keisanshiki37CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Keisanshiki37C
            End Get
        End Property
        
        ''' <summary>
        ''' This Kbn belongs to Keisanshiki37C. It is placed after that column and before
        ''' Kingaku37C.
        ''' </summary>
        Public ReadOnly Property Fhyo5_3Keisanshiki37CKbnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Keisanshiki37CKbn
            End Get
        End Property
        
        Public ReadOnly Property Fhyo5_3Kingaku37CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFhyo5_3Kingaku37C
            End Get
        End Property
        
        ''' <summary>
        ''' RowVersion, LastUpdateUserID and LastUpdateTime come after the form columns. In the row
        ''' class, RowVersion is a Byte array and LastUpdateTime a Date. Reading either one while it
        ''' holds DBNull throws StrongTypingException instead of returning a replacement value.
        ''' </summary>
        Public ReadOnly Property RowVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRowVersion
            End Get
        End Property
        
        ''' <summary>
        ''' The row class reads this column as a String through NStr, the same way as
        ''' Keisanshiki37C.
        ''' </summary>
        Public ReadOnly Property LastUpdateUserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateUserID
            End Get
        End Property
        
        ''' <summary>
        ''' The row class reads this column with a direct cast to Date, so an empty cell raises an
        ''' exception rather than a default date.
        ''' </summary>
        Public ReadOnly Property LastUpdateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastUpdateTime
            End Get
        End Property
        
        ''' <summary>
        ''' Reads Rows.Count on every call, so the value reflects additions and removals at that
        ''' moment. Rows marked Deleted stay in Rows until changes are accepted, so they are still
        ''' counted. For example, after deleting one of three loaded rows, Count is still 3.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default indexer, so table(0) gives the first row already typed. The index is zero-based
        ''' and passed straight to Rows. An index equal to Count or higher, or any index on an empty
        ''' table, fails inside DataRowCollection, so check Count first.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As T_ShzVR030Fhyo5_3KaniRow
            Get
                ' The CType cast turns the DataRow from Rows into the typed row. It succeeds only
                ' for rows that really are T_ShzVR030Fhyo5_3KaniRow instances.
                Return CType(Me.Rows(index),T_ShzVR030Fhyo5_3KaniRow)
            End Get
        End Property
    End Class
    
    Partial Public Class T_ShzVR030Fhyo5_3KaniRow
        ''' <summary>
        ''' Properties with the N prefix expose the raw cell as Object, so an empty cell comes back
        ''' as DBNull.Value and can be tested with IsDBNull. The matching property without the
        ''' prefix converts the value through NullReplace. Use the N form when an empty cell must be
        ''' told apart from a stored value, or to write DBNull.Value back.
        ''' </summary>
        Public Property NFhyo5_3Kingaku37AKbn() As Object
            Get
                ' The cell is found by column name through DataRow's string indexer, which depends
                ' on tableT_ShzVR030Fhyo5_3Kani being set. If that reference is Nothing, accessing
                ' the column property fails before the cell is read.
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku37AKbnColumn.ColumnName)
            End Get
            Set
                ' The value is stored without conversion here. DataRow's setter checks it against
                ' the column's type and constraints and raises the table's ColumnChanging and
                ' ColumnChanged events.
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku37AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The typed view returns whatever NullReplace.NBool makes of the raw cell. What an empty
        ''' cell reads as is decided by NBool, not here, so use NFhyo5_3Kingaku37AKbn when emptiness
        ''' matters.
        ''' </summary>
        Public Property Fhyo5_3Kingaku37AKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku37AKbnColumn.ColumnName))
            End Get
            Set
                ' A Boolean is boxed and stored. This setter cannot clear the cell back to DBNull;
                ' that needs the N-prefixed property.
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku37AKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to the 37B amount. An unset amount comes back as DBNull.Value, not as a
        ''' number.
        ''' </summary>
        Public Property NFhyo5_3Kingaku37B() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku37BColumn.ColumnName)
            End Get
            Set
                ' Stores any object, including DBNull.Value. DataRow rejects values its column
                ' type cannot take.
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku37BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Decimal view passes the raw cell to NullReplace.NDec and returns its result.
        ''' Arithmetic on this property sees NDec's substitute for an empty cell instead of failing.
        ''' </summary>
        Public Property Fhyo5_3Kingaku37B() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku37BColumn.ColumnName))
            End Get
            Set
                ' Stores a Decimal. A zero written here is a real stored value and stays distinct
                ' from DBNull when read back through NFhyo5_3Kingaku37B.
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku37BColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to the flag paired with 37B. It is read and written the same way as the 37A
        ''' flag above.
        ''' </summary>
        Public Property NFhyo5_3Kingaku37BKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku37BKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku37BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Boolean view goes through NBool, the same as Fhyo5_3Kingaku37AKbn.
        ''' </summary>
        Public Property Fhyo5_3Kingaku37BKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku37BKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku37BKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to Keisanshiki37C. DBNull.Value is returned unchanged, so an empty cell can
        ''' be told apart from a stored string.
        ''' </summary>
        Public Property NFhyo5_3Keisanshiki37C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Keisanshiki37CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Keisanshiki37CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The String view goes through NullReplace.NStr. Whether an empty cell reads as Nothing or
        ''' as some replacement string depends on NStr, so compare with care.
        ''' </summary>
        Public Property Fhyo5_3Keisanshiki37C() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Keisanshiki37CColumn.ColumnName))
            End Get
            Set
                ' Stores the string as given. Assigning Nothing goes to DataRow as is, and DataRow
                ' decides how to store it.
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Keisanshiki37CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to the flag placed beside Keisanshiki37C.
        ''' </summary>
        Public Property NFhyo5_3Keisanshiki37CKbn() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Keisanshiki37CKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Keisanshiki37CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Boolean view through NBool, the same as the other Kbn accessors in this class.
        ''' </summary>
        Public Property Fhyo5_3Keisanshiki37CKbn() As Boolean
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Keisanshiki37CKbnColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Keisanshiki37CKbnColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to the 37C amount, the last amount column on the form.
        ''' </summary>
        Public Property NFhyo5_3Kingaku37C() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku37CColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku37CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Decimal view through NDec, matching Fhyo5_3Kingaku37B.
        ''' </summary>
        Public Property Fhyo5_3Kingaku37C() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku37CColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.Fhyo5_3Kingaku37CColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to RowVersion. Reading the value without risking an exception on an empty
        ''' cell can only be done through this property.
        ''' </summary>
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the NullReplace-based accessors, this one substitutes nothing. It casts the cell
        ''' straight to a Byte array.
        ''' </summary>
        Public Property RowVersion() As Byte()
            Get
                Try 
                    ' If the cell holds DBNull.Value, this cast to Byte() raises
                    ' InvalidCastException, which the Catch below handles.
                    Return CType(Me(Me.tableT_ShzVR030Fhyo5_3Kani.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    ' Wraps the cast failure in StrongTypingException and keeps it as the inner
                    ' exception. The Japanese message says the RowVersion value in table
                    ' T_ShzVR030Fhyo5_3Kani is DBNull. Callers that want to avoid this should test
                    ' NRowVersion with IsDBNull first.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Stores the given array in the cell.
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.RowVersionColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to LastUpdateUserID. An unset user comes back as DBNull.Value.
        ''' </summary>
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The String view through NStr, unlike LastUpdateTime and RowVersion, which throw when the
        ''' cell is empty.
        ''' </summary>
        Public Property LastUpdateUserID() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableT_ShzVR030Fhyo5_3Kani.LastUpdateUserIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Raw access to LastUpdateTime. It is the only way to check this column for DBNull without
        ''' catching an exception.
        ''' </summary>
        Public Property NLastUpdateTime() As Object
            Get
                Return Me(Me.tableT_ShzVR030Fhyo5_3Kani.LastUpdateTimeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads through a direct cast to Date, with no NullReplace step. Every read of an empty
        ''' cell therefore fails instead of returning a default date.
        ''' </summary>
        Public Property LastUpdateTime() As Date
            Get
                Try 
                    ' With Option Strict Off, CType from Object to Date goes through the VB
                    ' runtime conversion, which raises InvalidCastException for DBNull.Value.
                    Return CType(Me(Me.tableT_ShzVR030Fhyo5_3Kani.LastUpdateTimeColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    ' Rethrows as StrongTypingException with the original exception inside. The
                    ' message says LastUpdateTime in T_ShzVR030Fhyo5_3Kani is DBNull.
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T_ShzVR030Fhyo5_3Kani' にある列 'LastUpdateTime' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The Date is boxed and stored in the cell.
                Me(Me.tableT_ShzVR030Fhyo5_3Kani.LastUpdateTimeColumn.ColumnName) = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Event data for the delegate declared at the top of the class. It carries the typed row and
    ''' the DataRowAction, such as Add, Change or Delete, so handlers need no cast to reach the
    ''' row's typed properties.
    ''' </summary>
    Public Class T_ShzVR030Fhyo5_3KaniRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Set once in the constructor and only read afterwards, through Row.
        ''' </summary>
        Private eventRow As T_ShzVR030Fhyo5_3KaniRow
        
        ''' <summary>
        ''' Records which DataRowAction the event reports. Like eventRow, it is not changed after
        ''' construction.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both arguments without checking them. A Nothing row is kept as is and returned by
        ''' Row.
        ''' </summary>
        Public Sub New(ByVal row As T_ShzVR030Fhyo5_3KaniRow, ByVal action As Global.System.Data.DataRowAction)
            ' The base EventArgs constructor takes no data. All state lives in the two fields set
            ' next.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the same typed row instance that was passed to the constructor.
        ''' </summary>
        Public ReadOnly Property Row() As T_ShzVR030Fhyo5_3KaniRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the action given at construction. Handlers can branch on it to tell added rows
        ''' from changed or deleted ones.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
