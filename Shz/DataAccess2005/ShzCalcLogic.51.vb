' Fills in and totals the taxable-purchase schedule held in the first row of
' T_Shz10PerKazeiShiire, then works out the purchase tax for each rate column. Any D, E or F
' amount whose Kbn flag is False is first refilled: rows 1 to 3 come from the first rows of the
' business, agricultural and real-estate schedules, and rows 4, 5, 7 and 8 take column F as the
' remainder after D and E. Subtotal, net and total rows are then derived in a fixed order. Finally
' the tax-inclusive amounts are converted to tax with rate fractions, and the table is passed to
' DatasetLimitCheck.
Option Explicit On
Option Strict On
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzNullReplace
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Shz.DataAccess2005.Multi104

Partial Public Class ShzCalcLogic
  Inherits Base

  ''' <summary>
  ''' 付表 課税仕入高の集計と仕入税額の計算
  ''' </summary>
  Public Function Shz10PerKazeiShiire(ByVal userContext As UserContextData, ByVal ds As System.Data.DataSet) As System.Data.DataSet

    ' Only the purchase table is checked before use. The other three tables must each exist and
    ' hold at least one row, or the Rows(0) lookups below fail.
    If ds.Tables.Contains("T_Shz10PerKazeiShiire") = False Then
      Return ds
    End If


    ' Only row 0 of each table is read or written; any further rows are ignored.
    Dim jigyoRow As System.Data.DataRow = ds.Tables("T_Shz10PerKazeiJigyo").Rows(0)
    Dim nogyoRow As System.Data.DataRow = ds.Tables("T_Shz10PerKazeiNogyo").Rows(0)
    Dim fudosanRow As System.Data.DataRow = ds.Tables("T_Shz10PerKazeiFudosan").Rows(0)
    Dim shiireRow As System.Data.DataRow = ds.Tables("T_Shz10PerKazeiShiire").Rows(0)

    With shiireRow
      ' ***** ***** ***** ***** *****
      '   枠にデータがない場合に表面から計算
      ' ***** ***** ***** ***** *****
      If NBool(.Item("KazeiShiireKingaku1DKbn")) = False Then .Item("KazeiShiireKingaku1D") = NDec(jigyoRow("JigyoKazei34D"), False)
      If NBool(.Item("KazeiShiireKingaku1EKbn")) = False Then .Item("KazeiShiireKingaku1E") = NDec(jigyoRow("JigyoKazei34E"), False)
      If NBool(.Item("KazeiShiireKingaku1FKbn")) = False Then .Item("KazeiShiireKingaku1F") = NDec(jigyoRow("JigyoKazei34F"), False)
      If NBool(.Item("KazeiShiireKingaku2DKbn")) = False Then .Item("KazeiShiireKingaku2D") = NDec(nogyoRow("NogyoKazei31D"), False)
      If NBool(.Item("KazeiShiireKingaku2EKbn")) = False Then .Item("KazeiShiireKingaku2E") = NDec(nogyoRow("NogyoKazei31E"), False)
      If NBool(.Item("KazeiShiireKingaku2FKbn")) = False Then .Item("KazeiShiireKingaku2F") = NDec(nogyoRow("NogyoKazei31F"), False)
      If NBool(.Item("KazeiShiireKingaku3DKbn")) = False Then .Item("KazeiShiireKingaku3D") = NDec(fudosanRow("FudosanKazei14D"), False)
      If NBool(.Item("KazeiShiireKingaku3EKbn")) = False Then .Item("KazeiShiireKingaku3E") = NDec(fudosanRow("FudosanKazei14E"), False)
      If NBool(.Item("KazeiShiireKingaku3FKbn")) = False Then .Item("KazeiShiireKingaku3F") = NDec(fudosanRow("FudosanKazei14F"), False)
      ' Column F is whatever remains of the row total after D and E. For example, a row 4 total of
      ' 1,000 with 4D = 300 and 4E = 200 gives 4F = 500.
      If NBool(.Item("KazeiShiireKingaku4FKbn")) = False Then .Item("KazeiShiireKingaku4F") = NDec(.Item("KazeiShiireKingaku4"), False) - NDec(.Item("KazeiShiireKingaku4D"), False) - NDec(.Item("KazeiShiireKingaku4E"), False)
      If NBool(.Item("KazeiShiireKingaku5FKbn")) = False Then .Item("KazeiShiireKingaku5F") = NDec(.Item("KazeiShiireKingaku5"), False) - NDec(.Item("KazeiShiireKingaku5D"), False) - NDec(.Item("KazeiShiireKingaku5E"), False)
      If NBool(.Item("KazeiShiireKingaku7FKbn")) = False Then .Item("KazeiShiireKingaku7F") = NDec(.Item("KazeiShiireKingaku7"), False) - NDec(.Item("KazeiShiireKingaku7D"), False) - NDec(.Item("KazeiShiireKingaku7E"), False)
      If NBool(.Item("KazeiShiireKingaku8FKbn")) = False Then .Item("KazeiShiireKingaku8F") = NDec(.Item("KazeiShiireKingaku8"), False) - NDec(.Item("KazeiShiireKingaku8D"), False) - NDec(.Item("KazeiShiireKingaku8E"), False)

      ' These totals must follow the refill above, so that they add up the D/E/F values just
      ' copied in.
      .Item("KazeiShiireKingaku1") = NDec(.Item("KazeiShiireKingaku1D"), False) + NDec(.Item("KazeiShiireKingaku1E"), False) + NDec(.Item("KazeiShiireKingaku1F"), False)
      .Item("KazeiShiireKingaku2") = NDec(.Item("KazeiShiireKingaku2D"), False) + NDec(.Item("KazeiShiireKingaku2E"), False) + NDec(.Item("KazeiShiireKingaku2F"), False)
      .Item("KazeiShiireKingaku3") = NDec(.Item("KazeiShiireKingaku3D"), False) + NDec(.Item("KazeiShiireKingaku3E"), False) + NDec(.Item("KazeiShiireKingaku3F"), False)
      .Item("KazeiShiireKingaku6") = NDec(.Item("KazeiShiireKingaku4"), False) - NDec(.Item("KazeiShiireKingaku5"), False)
      .Item("KazeiShiireKingaku6D") = NDec(.Item("KazeiShiireKingaku4D"), False) - NDec(.Item("KazeiShiireKingaku5D"), False)
      .Item("KazeiShiireKingaku6E") = NDec(.Item("KazeiShiireKingaku4E"), False) - NDec(.Item("KazeiShiireKingaku5E"), False)
      .Item("KazeiShiireKingaku6F") = NDec(.Item("KazeiShiireKingaku4F"), False) - NDec(.Item("KazeiShiireKingaku5F"), False)
      .Item("KazeiShiireKingaku9") = NDec(.Item("KazeiShiireKingaku7"), False) - NDec(.Item("KazeiShiireKingaku8"), False)
      .Item("KazeiShiireKingaku9D") = NDec(.Item("KazeiShiireKingaku7D"), False) - NDec(.Item("KazeiShiireKingaku8D"), False)
      .Item("KazeiShiireKingaku9E") = NDec(.Item("KazeiShiireKingaku7E"), False) - NDec(.Item("KazeiShiireKingaku8E"), False)
      .Item("KazeiShiireKingaku9F") = NDec(.Item("KazeiShiireKingaku7F"), False) - NDec(.Item("KazeiShiireKingaku8F"), False)
      ' Row 10 sums rows 1, 2, 3, 6 and 9 per column, so it must come after rows 6 and 9 are
      ' derived.
      .Item("KazeiShiireKingaku10") = NDec(.Item("KazeiShiireKingaku1"), False) + NDec(.Item("KazeiShiireKingaku2"), False) + NDec(.Item("KazeiShiireKingaku3"), False) + NDec(.Item("KazeiShiireKingaku6"), False) + NDec(.Item("KazeiShiireKingaku9"), False)
      .Item("KazeiShiireKingaku10D") = NDec(.Item("KazeiShiireKingaku1D"), False) + NDec(.Item("KazeiShiireKingaku2D"), False) + NDec(.Item("KazeiShiireKingaku3D"), False) + NDec(.Item("KazeiShiireKingaku6D"), False) + NDec(.Item("KazeiShiireKingaku9D"), False)
      .Item("KazeiShiireKingaku10E") = NDec(.Item("KazeiShiireKingaku1E"), False) + NDec(.Item("KazeiShiireKingaku2E"), False) + NDec(.Item("KazeiShiireKingaku3E"), False) + NDec(.Item("KazeiShiireKingaku6E"), False) + NDec(.Item("KazeiShiireKingaku9E"), False)
      .Item("KazeiShiireKingaku10F") = NDec(.Item("KazeiShiireKingaku1F"), False) + NDec(.Item("KazeiShiireKingaku2F"), False) + NDec(.Item("KazeiShiireKingaku3F"), False) + NDec(.Item("KazeiShiireKingaku6F"), False) + NDec(.Item("KazeiShiireKingaku9F"), False)

      ' Each rate column's row-10 amount plus its Karibarai amount gives the tax-inclusive figure.
      ' Column D uses 6.3/108, E uses 6.24/108 and F uses 7.8/110, and each result goes to
      ' Math.RoundDown with 0 decimals. For example, 108,000 in D gives 6,300, and 110,000 in F
      ' gives 7,800.
      .Item("KazeiShiireZeikomi11") = NDec(.Item("KazeiShiireKingaku10D"), False) + NDec(.Item("KazeiShiireKaribarai11"), False)
      .Item("KazeiShiireKingaku11") = Math.RoundDown(NDec(.Item("KazeiShiireZeikomi11"), False) * 6.3D / 108D, 0)
      .Item("KazeiShiireZeikomi12") = NDec(.Item("KazeiShiireKingaku10E"), False) + NDec(.Item("KazeiShiireKaribarai12"), False)
      .Item("KazeiShiireKingaku12") = Math.RoundDown(NDec(.Item("KazeiShiireZeikomi12"), False) * 6.24D / 108D, 0)
      .Item("KazeiShiireZeikomi13") = NDec(.Item("KazeiShiireKingaku10F"), False) + NDec(.Item("KazeiShiireKaribarai13"), False)
      .Item("KazeiShiireKingaku13") = Math.RoundDown(NDec(.Item("KazeiShiireZeikomi13"), False) * 7.8D / 110D, 0)
    End With

    ' The purchase table is passed with bounds of plus and minus 99,999,999,999,999. The dataset
    ' returned by the check replaces ds and is what the caller receives.
    ds = DatasetLimitCheck(ds, "T_Shz10PerKazeiShiire", 99999999999999D, -99999999999999D)

    Return ds
  End Function


End Class
