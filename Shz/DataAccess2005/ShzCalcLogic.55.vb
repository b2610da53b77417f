Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzCalcLogic


#Region "消費税申告書第五表"
  ''' <summary>
  ''' Fills in schedule 5-3 in place from schedule 4-3 and the client settings. Derived values are
  ''' worked out in this order: tax on sales (1 to 4), deemed purchase ratios per business type (6
  ''' to 12), deductible tax by each method (20 to 36), the chosen method (37) and the
  ''' special-rule flag on the return. Values marked with a Kbn flag are kept as entered.
  ''' </summary>
  Public Function ShzVR030Fuhyo53(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
    ' Without this schedule there is nothing to do, and the set is returned unchanged. The other
    ' tables read below are expected to be present and to hold at least one row.
    If Not ds.Tables.Contains("T_ShzVR030Fhyo5_3Kani") Then
      Return ds
    End If

    ' Only the first row of each table is used.
    Dim fhyo53Row As DataRow = ds.Tables("T_ShzVR030Fhyo5_3Kani").Rows(0)
    Dim komonsakiRow As DataRow = ds.Tables("M_CmmKomonsakiInfo").Rows(0)

    ' When the client has no per-type breakdown, the hand-entry flags of items 6 to 37 and the
    ' method flag are cleared first. The zeroing steps that follow then wipe those values as well,
    ' so nothing typed in an earlier run survives. Flags 1A and 1B are not touched here, so a
    ' hand-entered tax on item 1 is still kept in this mode.
    If Not ShzNullReplace.NBool(komonsakiRow("JigyobunruiKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku6AKbn") = False
      fhyo53Row("Fhyo5_3Kingaku6BKbn") = False
      ' 7A to 12B hold the per-type sales amounts. They are never recomputed anywhere in this
      ' method, so this branch is the only place that clears them. With the per-type breakdown on,
      ' they are read exactly as given and drive items 6 to 21, the type count and the deemed
      ' ratio.
      fhyo53Row("Fhyo5_3Kingaku7A") = 0D
      fhyo53Row("Fhyo5_3Kingaku7B") = 0D
      ' Clearing each share flag makes the zeroing step below set that share to 0. No share can
      ' then reach 75, so the deemed ratio stays 0 and the type code stays empty for the rest of
      ' the run.
      fhyo53Row("Fhyo5_3Kingaku7CWariaiKbn") = False
      fhyo53Row("Fhyo5_3Kingaku8A") = 0D
      fhyo53Row("Fhyo5_3Kingaku8B") = 0D
      fhyo53Row("Fhyo5_3Kingaku8CWariaiKbn") = False
      fhyo53Row("Fhyo5_3Kingaku9A") = 0D
      fhyo53Row("Fhyo5_3Kingaku9B") = 0D
      fhyo53Row("Fhyo5_3Kingaku9CWariaiKbn") = False
      fhyo53Row("Fhyo5_3Kingaku10A") = 0D
      fhyo53Row("Fhyo5_3Kingaku10B") = 0D
      fhyo53Row("Fhyo5_3Kingaku10CWariaiKbn") = False
      fhyo53Row("Fhyo5_3Kingaku11A") = 0D
      fhyo53Row("Fhyo5_3Kingaku11B") = 0D
      fhyo53Row("Fhyo5_3Kingaku11CWariaiKbn") = False
      fhyo53Row("Fhyo5_3Kingaku12A") = 0D
      fhyo53Row("Fhyo5_3Kingaku12B") = 0D
      fhyo53Row("Fhyo5_3Kingaku12CWariaiKbn") = False
      ' These are the flags for the per-type taxes 14 to 19 and the deduction items 20 to 37. With
      ' them cleared and the per-type steps skipped, every amount from 13 to 37 ends at 0 in this
      ' mode. Item 5 is then the only derived result besides item 1 to 4.
      fhyo53Row("Fhyo5_3Kingaku14AKbn") = False
      fhyo53Row("Fhyo5_3Kingaku14BKbn") = False
      fhyo53Row("Fhyo5_3Kingaku15AKbn") = False
      fhyo53Row("Fhyo5_3Kingaku15BKbn") = False
      fhyo53Row("Fhyo5_3Kingaku16AKbn") = False
      fhyo53Row("Fhyo5_3Kingaku16BKbn") = False
      fhyo53Row("Fhyo5_3Kingaku17AKbn") = False
      fhyo53Row("Fhyo5_3Kingaku17BKbn") = False
      fhyo53Row("Fhyo5_3Kingaku18AKbn") = False
      fhyo53Row("Fhyo5_3Kingaku18BKbn") = False
      fhyo53Row("Fhyo5_3Kingaku19AKbn") = False
      fhyo53Row("Fhyo5_3Kingaku19BKbn") = False
      fhyo53Row("Fhyo5_3Kingaku20AKbn") = False
      fhyo53Row("Fhyo5_3Kingaku20BKbn") = False
      fhyo53Row("Fhyo5_3Kingaku21AKbn") = False
      fhyo53Row("Fhyo5_3Kingaku21BKbn") = False
      fhyo53Row("Fhyo5_3Kingaku22AKbn") = False
      fhyo53Row("Fhyo5_3Kingaku22BKbn") = False
      fhyo53Row("Fhyo5_3Kingaku23AKbn") = False
      fhyo53Row("Fhyo5_3Kingaku23BKbn") = False
      fhyo53Row("Fhyo5_3Kingaku24AKbn") = False
      fhyo53Row("Fhyo5_3Kingaku24BKbn") = False
      fhyo53Row("Fhyo5_3Kingaku25AKbn") = False
      fhyo53Row("Fhyo5_3Kingaku25BKbn") = False
      fhyo53Row("Fhyo5_3Kingaku26AKbn") = False
      fhyo53Row("Fhyo5_3Kingaku26BKbn") = False
      fhyo53Row("Fhyo5_3Kingaku27AKbn") = False
      fhyo53Row("Fhyo5_3Kingaku27BKbn") = False
      fhyo53Row("Fhyo5_3Kingaku28AKbn") = False
      fhyo53Row("Fhyo5_3Kingaku28BKbn") = False
      fhyo53Row("Fhyo5_3Kingaku29AKbn") = False
      fhyo53Row("Fhyo5_3Kingaku29BKbn") = False
      fhyo53Row("Fhyo5_3Kingaku30AKbn") = False
      fhyo53Row("Fhyo5_3Kingaku30BKbn") = False
      fhyo53Row("Fhyo5_3Kingaku31AKbn") = False
      fhyo53Row("Fhyo5_3Kingaku31BKbn") = False
      fhyo53Row("Fhyo5_3Kingaku32AKbn") = False
      fhyo53Row("Fhyo5_3Kingaku32BKbn") = False
      fhyo53Row("Fhyo5_3Kingaku33AKbn") = False
      fhyo53Row("Fhyo5_3Kingaku33BKbn") = False
      fhyo53Row("Fhyo5_3Kingaku34AKbn") = False
      fhyo53Row("Fhyo5_3Kingaku34BKbn") = False
      fhyo53Row("Fhyo5_3Kingaku35AKbn") = False
      fhyo53Row("Fhyo5_3Kingaku35BKbn") = False
      fhyo53Row("Fhyo5_3Kingaku36AKbn") = False
      fhyo53Row("Fhyo5_3Kingaku36BKbn") = False
      fhyo53Row("Fhyo5_3Kingaku37AKbn") = False
      fhyo53Row("Fhyo5_3Kingaku37BKbn") = False
      ' With the method flag cleared, the method code is chosen afresh further on. In this mode
      ' every candidate amount is 0, so the choice always falls back to "20" and the special-rule
      ' flag on the return is marked as not applied.
      fhyo53Row("Fhyo5_3Keisanshiki37CKbn") = False
    End If

    ' These outputs have no hand-entry flag and are reset on every run. Each one is written only
    ' on some paths below: 5A to 5C only without the per-type breakdown, 6C to 19C only with it,
    ' and 22C to 36C only through the C-column sums or the sub-calculation. Without this reset, a
    ' value from an earlier run could remain on a path that skips it.
    fhyo53Row("Fhyo5_3Kingaku5A") = 0D
    fhyo53Row("Fhyo5_3Kingaku5B") = 0D
    fhyo53Row("Fhyo5_3Kingaku5C") = 0D
    fhyo53Row("Fhyo5_3Kingaku6C") = 0D
    fhyo53Row("Fhyo5_3Kingaku7C") = 0D
    fhyo53Row("Fhyo5_3Kingaku8C") = 0D
    fhyo53Row("Fhyo5_3Kingaku9C") = 0D
    fhyo53Row("Fhyo5_3Kingaku10C") = 0D
    fhyo53Row("Fhyo5_3Kingaku11C") = 0D
    fhyo53Row("Fhyo5_3Kingaku12C") = 0D
    ' 13A and 13B have no hand-entry flag. They are always rebuilt from the per-type taxes when
    ' the breakdown is on, and are left at 0 when it is off.
    fhyo53Row("Fhyo5_3Kingaku13A") = 0D
    fhyo53Row("Fhyo5_3Kingaku13B") = 0D
    fhyo53Row("Fhyo5_3Kingaku13C") = 0D
    fhyo53Row("Fhyo5_3Kingaku14C") = 0D
    fhyo53Row("Fhyo5_3Kingaku15C") = 0D
    fhyo53Row("Fhyo5_3Kingaku16C") = 0D
    fhyo53Row("Fhyo5_3Kingaku17C") = 0D
    fhyo53Row("Fhyo5_3Kingaku18C") = 0D
    fhyo53Row("Fhyo5_3Kingaku19C") = 0D
    fhyo53Row("Fhyo5_3Kingaku20C") = 0D
    ' DBNull means no type code. The code is set again only at 752.
    fhyo53Row("Fhyo5_3Kingaku21CMinashi") = DBNull.Value
    fhyo53Row("Fhyo5_3Kingaku21C") = 0D
    fhyo53Row("Fhyo5_3Kingaku22C") = 0D
    fhyo53Row("Fhyo5_3Kingaku23C") = 0D
    fhyo53Row("Fhyo5_3Kingaku24C") = 0D
    fhyo53Row("Fhyo5_3Kingaku25C") = 0D
    fhyo53Row("Fhyo5_3Kingaku26C") = 0D
    fhyo53Row("Fhyo5_3Kingaku27C") = 0D
    fhyo53Row("Fhyo5_3Kingaku28C") = 0D
    fhyo53Row("Fhyo5_3Kingaku29C") = 0D
    fhyo53Row("Fhyo5_3Kingaku30C") = 0D
    fhyo53Row("Fhyo5_3Kingaku31C") = 0D
    fhyo53Row("Fhyo5_3Kingaku32C") = 0D
    fhyo53Row("Fhyo5_3Kingaku33C") = 0D
    fhyo53Row("Fhyo5_3Kingaku34C") = 0D
    fhyo53Row("Fhyo5_3Kingaku35C") = 0D
    fhyo53Row("Fhyo5_3Kingaku36C") = 0D

    ' A value whose Kbn flag is clear is zeroed here so that the steps below work it out afresh.
    ' A value whose flag is set was entered by hand and is kept as it is through the whole
    ' method.
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku6AKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku6A") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku6BKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku6B") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku7CWariaiKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku7CWariai") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku8CWariaiKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku8CWariai") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku9CWariaiKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku9CWariai") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku10CWariaiKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku10CWariai") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku11CWariaiKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku11CWariai") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku12CWariaiKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku12CWariai") = 0D
    End If
    ' Items 14 to 19 hold the tax on each type's sales. When unflagged, they are zeroed here and,
    ' with the per-type breakdown on, recomputed from items 7 to 12 at the fixed rates.
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku14AKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku14A") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku14BKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku14B") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku15AKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku15A") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku15BKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku15B") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku16AKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku16A") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku16BKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku16B") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku17AKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku17A") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku17BKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku17B") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku18AKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku18A") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku18BKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku18B") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku19AKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku19A") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku19BKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku19B") = 0D
    End If
    ' Items 20 and 21 are rebuilt further on. Items 22 to 36 are not computed in this method
    ' itself, so unflagged ones stay 0 unless ShiireZeiCalcSub_F53 writes them.
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku20AKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku20A") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku20BKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku20B") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku21AKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku21A") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku21BKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku21B") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku22AKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku22A") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku22BKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku22B") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku23AKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku23A") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku23BKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku23B") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku24AKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku24A") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku24BKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku24B") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku25AKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku25A") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku25BKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku25B") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku26AKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku26A") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku26BKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku26B") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku27AKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku27A") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku27BKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku27B") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku28AKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku28A") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku28BKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku28B") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku29AKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku29A") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku29BKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku29B") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku30AKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku30A") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku30BKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku30B") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku31AKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku31A") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku31BKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku31B") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku32AKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku32A") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku32BKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku32B") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku33AKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku33A") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku33BKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku33B") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku34AKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku34A") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku34BKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku34B") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku35AKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku35A") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku35BKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku35B") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku36AKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku36A") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku36BKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku36B") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Keisanshiki37CKbn")) Then
      ' Clearing the method means a stale code cannot survive when the selection at 757 finds
      ' nothing greater than zero.
      fhyo53Row("Fhyo5_3Keisanshiki37C") = DBNull.Value
    End If
    ' When unflagged, 37A and 37B start from 0 here. Later they are filled only by the copy from
    ' the item that the method code names.
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku37AKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku37A") = 0D
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku37BKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku37B") = 0D
    End If
    ' 37C has no hand-entry flag and is always recomputed.
    fhyo53Row("Fhyo5_3Kingaku37C") = 0D

    ' Both rows are read only after the reset above. T_ShzBase and schedule 4-3 must each hold a
    ' row, or Rows(0) throws. Items 1A and 1B of schedule 4-3 become the taxable base for item 1
    ' of schedule 5-3.
    Dim shzBaseRow As DataRow = ds.Tables("T_ShzBase").Rows(0)
    Dim fhyo43Row As DataRow = ds.Tables("T_ShzVR030Fhyo4_3Kani").Rows(0)

    ' Sales are copied into item 1_1 of schedule 4-3 only when the client's HojinKojinKbn is set
    ' and T_Shz10PerKazeiUriage exists. Otherwise 1_1A and 1_1B keep whatever the set already
    ' holds, apart from the T05 override below.
    If ShzNullReplace.NBool(komonsakiRow("HojinKojinKbn")) AndAlso ds.Tables.Contains("T_Shz10PerKazeiUriage") Then
      Dim uriageRow As DataRow = Nothing
      ' The form code is compared as text, not as a number. A code below "6" reads tax-included
      ' sales from T_Shz10PerKazeiUriage columns 12 and 13. Any other code reads
      ' T_ShzVR060KazeiUriage columns 11 and 12, and that table must then be present.
      If ShzNullReplace.NStr(shzBaseRow("ShinkokushoYoshikiKbn"), False) < "6" Then
        ' A code such as "10" compares below "6" character by character, because "1" sorts before
        ' "6". It therefore takes this branch, even though the number 10 is larger than 6.
        uriageRow = ds.Tables("T_Shz10PerKazeiUriage").Rows(0)
        ' A flagged 1_1A or 1_1B is left as entered. Only unflagged amounts take the copied sales
        ' figure.
        If Not ShzNullReplace.NBool(fhyo43Row("Fhyo4_3Kingaku1_1AKbn")) Then
          fhyo43Row("Fhyo4_3Kingaku1_1A") = ShzNullReplace.NDec(uriageRow("KazeiUriageKingaku12"), False)
        End If
        If Not ShzNullReplace.NBool(fhyo43Row("Fhyo4_3Kingaku1_1BKbn")) Then
          fhyo43Row("Fhyo4_3Kingaku1_1B") = ShzNullReplace.NDec(uriageRow("KazeiUriageKingaku13"), False)
        End If
      Else
        uriageRow = ds.Tables("T_ShzVR060KazeiUriage").Rows(0)
        If Not ShzNullReplace.NBool(fhyo43Row("Fhyo4_3Kingaku1_1AKbn")) Then
          fhyo43Row("Fhyo4_3Kingaku1_1A") = ShzNullReplace.NDec(uriageRow("KazeiUriageKingaku11"), False)
        End If
        If Not ShzNullReplace.NBool(fhyo43Row("Fhyo4_3Kingaku1_1BKbn")) Then
          fhyo43Row("Fhyo4_3Kingaku1_1B") = ShzNullReplace.NDec(uriageRow("KazeiUriageKingaku12"), False)
        End If
      End If
    End If

    ' This row is read even when KeigenTokurei5_1Kbn is clear, so T_Shz10PerT05x01x must always be
    ' present with at least one row.
    Dim t05Row As DataRow = ds.Tables("T_Shz10PerT05x01x").Rows(0)
    ' This runs after the sales copy above. When KeigenTokurei5_1Kbn is set, the T05 amounts
    ' replace whatever was copied, unless the line was entered by hand.
    If Not ShzNullReplace.NBool(fhyo43Row("Fhyo4_3Kingaku1_1AKbn")) AndAlso ShzNullReplace.NBool(shzBaseRow("KeigenTokurei5_1Kbn")) Then
      fhyo43Row("Fhyo4_3Kingaku1_1A") = ShzNullReplace.NDec(t05Row("Kingaku10"), False)
    End If
    If Not ShzNullReplace.NBool(fhyo43Row("Fhyo4_3Kingaku1_1BKbn")) AndAlso ShzNullReplace.NBool(shzBaseRow("KeigenTokurei5_1Kbn")) Then
      fhyo43Row("Fhyo4_3Kingaku1_1B") = ShzNullReplace.NDec(t05Row("Kingaku11"), False)
    End If
    ' The sum is taken before the truncation to thousands below, so 1_1C can differ from 1C.
    fhyo43Row("Fhyo4_3Kingaku1_1C") = ShzNullReplace.NDec(fhyo43Row("Fhyo4_3Kingaku1_1A"), False) + ShzNullReplace.NDec(fhyo43Row("Fhyo4_3Kingaku1_1B"), False)

    ' An amount entered by hand is still truncated to whole thousands. For example, 1,234,567 is
    ' stored as 1,234,000.
    If Not ShzNullReplace.NBool(fhyo43Row("Fhyo4_3Kingaku1AKbn")) Then
      fhyo43Row("Fhyo4_3Kingaku1A") = Math.RoundDown(ShzNullReplace.NDec(fhyo43Row("Fhyo4_3Kingaku1_1A"), False), -3)
    Else
      ' The flagged branch truncates the entered 1A in place rather than keeping it verbatim. The
      ' hand-entry flag decides only the source of the amount, not whether it is truncated.
      fhyo43Row("Fhyo4_3Kingaku1A") = Math.RoundDown(ShzNullReplace.NDec(fhyo43Row("Fhyo4_3Kingaku1A"), False), -3)
    End If
    If Not ShzNullReplace.NBool(fhyo43Row("Fhyo4_3Kingaku1BKbn")) Then
      fhyo43Row("Fhyo4_3Kingaku1B") = Math.RoundDown(ShzNullReplace.NDec(fhyo43Row("Fhyo4_3Kingaku1_1B"), False), -3)
    Else
      fhyo43Row("Fhyo4_3Kingaku1B") = Math.RoundDown(ShzNullReplace.NDec(fhyo43Row("Fhyo4_3Kingaku1B"), False), -3)
    End If
    ' 1C is the sum of the two truncated bases. For example, 1,234,000 and 2,000,000 give
    ' 3,234,000, while 1_1C keeps the untruncated total.
    fhyo43Row("Fhyo4_3Kingaku1C") = ShzNullReplace.NDec(fhyo43Row("Fhyo4_3Kingaku1A"), False) + ShzNullReplace.NDec(fhyo43Row("Fhyo4_3Kingaku1B"), False)

    ' Tax on the taxable base, truncated to whole units: 6.24 per hundred for A and 7.8 per
    ' hundred for B. For example, 1,234,000 gives 77,001 for A (77,001.6 truncated) and 96,252
    ' for B.
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku1AKbn")) Then
      ' A flagged 1A keeps its value here even when the base in schedule 4-3 has changed. The base
      ' and the tax are therefore no longer tied together for that column.
      fhyo53Row("Fhyo5_3Kingaku1A") = Math.RoundDown(ShzNullReplace.NDec(fhyo43Row("Fhyo4_3Kingaku1A"), False) * 6.24D / 100D, 0)
    End If
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku1BKbn")) Then
      fhyo53Row("Fhyo5_3Kingaku1B") = Math.RoundDown(ShzNullReplace.NDec(fhyo43Row("Fhyo4_3Kingaku1B"), False) * 7.8D / 100D, 0)
    End If
    ' 1C to 3C are plain sums, with no clamp and no flag. 2A, 2B, 3A and 3B are never written by
    ' this method and are taken as they stand.
    fhyo53Row("Fhyo5_3Kingaku1C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku1A"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku1B"), False)
    fhyo53Row("Fhyo5_3Kingaku2C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku2A"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku2B"), False)
    fhyo53Row("Fhyo5_3Kingaku3C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku3A"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku3B"), False)

    ' A negative balance is stored as 0. calcC at 376 recomputes the unclamped value instead of
    ' reading this line back.
    fhyo53Row("Fhyo5_3Kingaku4A") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku1A"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku2A"), False) - ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku3A"), False)
    If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku4A"), False) < 0D Then
      fhyo53Row("Fhyo5_3Kingaku4A") = 0D
    End If
    fhyo53Row("Fhyo5_3Kingaku4B") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku1B"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku2B"), False) - ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku3B"), False)
    If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku4B"), False) < 0D Then
      fhyo53Row("Fhyo5_3Kingaku4B") = 0D
    End If
    ' 4C is taken from the unclamped C sums, so it is not always 4A + 4B. For example, raw
    ' balances of -100 for A and 500 for B store 4A = 0 and 4B = 500, but 4C = 400.
    fhyo53Row("Fhyo5_3Kingaku4C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku1C"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku2C"), False) - ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku3C"), False)
    If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku4C"), False) < 0D Then
      fhyo53Row("Fhyo5_3Kingaku4C") = 0D
    End If

    ' calcC decides how the C column is filled from item 5 onward. True means C is computed from
    ' the C amounts, and False means C is taken as A + B. It becomes True when 2A or 2B is
    ' non-zero, when either raw balance 1 + 2 - 3 is negative, or, with the per-type breakdown on,
    ' when any per-type sales amount is negative.
    Dim calcC As Boolean
    If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku2A"), False) <> 0D _
      OrElse ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku2B"), False) <> 0D _
      OrElse ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku1A"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku2A"), False) - ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku3A"), False) < 0D _
      OrElse ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku1B"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku2B"), False) - ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku3B"), False) < 0D Then
      ' For example, 1A = 50,000, 2A = 0 and 3A = 60,000 give a raw A balance of -10,000. calcC is
      ' then True, even though 4A is stored as 0.
      calcC = True
    ElseIf ShzNullReplace.NBool(komonsakiRow("JigyobunruiKbn")) Then
      ' A negative per-type amount is floored at 0 in the A and B totals of item 13, but it enters
      ' 14C to 19C through the signed sum. 13C can then differ from 13A + 13B, and any negative
      ' amount here selects the fresh C calculation.
      If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku7A"), False) < 0D _
        OrElse ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku7B"), False) < 0D _
        OrElse ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku8A"), False) < 0D _
        OrElse ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku8B"), False) < 0D _
        OrElse ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku9A"), False) < 0D _
        OrElse ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku9B"), False) < 0D _
        OrElse ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku10A"), False) < 0D _
        OrElse ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku10B"), False) < 0D _
        OrElse ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku11A"), False) < 0D _
        OrElse ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku11B"), False) < 0D _
        OrElse ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku12A"), False) < 0D _
        OrElse ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku12B"), False) < 0D Then
        calcC = True
      Else
        calcC = False
      End If
    Else
      ' Without the per-type breakdown, only item 2 and the raw balances can set calcC. When
      ' neither applies, every C amount is summed from A and B.
      calcC = False
    End If

    ' Item 5 is filled only without the per-type breakdown. With the breakdown on, 5A to 5C stay
    ' at the 0 set above.
    If Not ShzNullReplace.NBool(komonsakiRow("JigyobunruiKbn")) Then
      ' CalcKingaku5F53 is applied to each column separately. Without calcC, the C amount is the
      ' sum of the A and B results, not a fresh calculation on 4C.
      Dim calcKingaku5 As Func(Of Object, Decimal) = Function(kingaku As Object) CalcKingaku5F53(komonsakiRow, kingaku)
      ' The clamped 4A and 4B are passed here, never the raw balances, so a negative balance
      ' reaches CalcKingaku5F53 as 0.
      fhyo53Row("Fhyo5_3Kingaku5A") = calcKingaku5(fhyo53Row("Fhyo5_3Kingaku4A"))
      fhyo53Row("Fhyo5_3Kingaku5B") = calcKingaku5(fhyo53Row("Fhyo5_3Kingaku4B"))
      If calcC Then
        fhyo53Row("Fhyo5_3Kingaku5C") = calcKingaku5(fhyo53Row("Fhyo5_3Kingaku4C"))
      Else
        ' For example, 5A = 30,000 and 5B = 45,000 give 5C = 75,000, whatever 4C holds.
        fhyo53Row("Fhyo5_3Kingaku5C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku5A"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku5B"), False)
      End If
    End If

    ' With the per-type breakdown on, items 6 to 19 and item 13 are worked out from the per-type
    ' sales 7A to 12B, read as entered.
    If ShzNullReplace.NBool(komonsakiRow("JigyobunruiKbn")) Then
      If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku6AKbn")) Then
        ' 6A totals the per-type sales with negatives included and is not clamped; only 6C is. For
        ' example, 7A = 800,000 and 8A = -50,000 give 6A = 750,000.
        fhyo53Row("Fhyo5_3Kingaku6A") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku7A"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku8A"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku9A"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku10A"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku11A"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku12A"), False)
      End If
      ' 6B is built the same way from 7B to 12B. A flagged 6A or 6B is left as entered and still
      ' feeds 6C, so a hand-entered total changes every computed share.
      If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku6BKbn")) Then
        fhyo53Row("Fhyo5_3Kingaku6B") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku7B"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku8B"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku9B"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku10B"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku11B"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku12B"), False)
      End If
      ' 6C is the divisor for every share below, so it is clamped to zero or above first.
      fhyo53Row("Fhyo5_3Kingaku6C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku6A"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku6B"), False)
      If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku6C"), False) < 0D Then
        fhyo53Row("Fhyo5_3Kingaku6C") = 0D
      End If

      ' 7C keeps the signed sum of A and B only when it is 0 or above. For example, 7A = -200,000
      ' and 7B = 150,000 store 7C = 0, which gives that type a share of 0.
      fhyo53Row("Fhyo5_3Kingaku7C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku7A"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku7B"), False)
      If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku7C"), False) < 0D Then
        fhyo53Row("Fhyo5_3Kingaku7C") = 0D
      End If
      If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku7CWariaiKbn")) Then
        ' If 6C is zero, the share would need a division by zero. It is set to 0 when the line
        ' is also zero and to 100 otherwise. 6C can be zero while a line is positive when
        ' negative lines cancel it out.
        If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku6C"), False) = 0D Then
          If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku7C"), False) = 0D Then
            fhyo53Row("Fhyo5_3Kingaku7CWariai") = 0D
          Else
            ' For example, 7A = 100,000 and 8A = -100,000, with nothing else entered, give 6C = 0
            ' while 7C = 100,000, so this share is set to 100.
            fhyo53Row("Fhyo5_3Kingaku7CWariai") = 100D
          End If
        Else
          ' Each share is that line's C amount as a percentage of 6C, truncated to one decimal
          ' place. For example, 7C = 750,000 and 6C = 1,000,000 give 75.0, which just meets the
          ' 75 threshold at 628. Shares entered by hand are left alone and still take part in
          ' that test.
          fhyo53Row("Fhyo5_3Kingaku7CWariai") = RoundFrom0To100(Math.RoundDown(ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku7C"), False) / ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku6C"), False) * 100D, 1))
        End If
      End If

      ' Items 8 to 12 repeat the clamp and share steps of item 7, each measured against the same
      ' 6C.
      fhyo53Row("Fhyo5_3Kingaku8C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku8A"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku8B"), False)
      If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku8C"), False) < 0D Then
        fhyo53Row("Fhyo5_3Kingaku8C") = 0D
      End If
      If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku8CWariaiKbn")) Then
        If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku6C"), False) = 0D Then
          If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku8C"), False) = 0D Then
            fhyo53Row("Fhyo5_3Kingaku8CWariai") = 0D
          Else
            fhyo53Row("Fhyo5_3Kingaku8CWariai") = 100D
          End If
        Else
          ' For example, 8C = 300,000 against 6C = 900,000 gives 33.33…, which is kept as 33.3.
          fhyo53Row("Fhyo5_3Kingaku8CWariai") = RoundFrom0To100(Math.RoundDown(ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku8C"), False) / ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku6C"), False) * 100D, 1))
        End If
      End If

      fhyo53Row("Fhyo5_3Kingaku9C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku9A"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku9B"), False)
      If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku9C"), False) < 0D Then
        fhyo53Row("Fhyo5_3Kingaku9C") = 0D
      End If
      If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku9CWariaiKbn")) Then
        If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku6C"), False) = 0D Then
          If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku9C"), False) = 0D Then
            fhyo53Row("Fhyo5_3Kingaku9CWariai") = 0D
          Else
            fhyo53Row("Fhyo5_3Kingaku9CWariai") = 100D
          End If
        Else
          fhyo53Row("Fhyo5_3Kingaku9CWariai") = RoundFrom0To100(Math.RoundDown(ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku9C"), False) / ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku6C"), False) * 100D, 1))
        End If
      End If

      fhyo53Row("Fhyo5_3Kingaku10C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku10A"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku10B"), False)
      If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku10C"), False) < 0D Then
        fhyo53Row("Fhyo5_3Kingaku10C") = 0D
      End If
      If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku10CWariaiKbn")) Then
        If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku6C"), False) = 0D Then
          If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku10C"), False) = 0D Then
            fhyo53Row("Fhyo5_3Kingaku10CWariai") = 0D
          Else
            fhyo53Row("Fhyo5_3Kingaku10CWariai") = 100D
          End If
        Else
          fhyo53Row("Fhyo5_3Kingaku10CWariai") = RoundFrom0To100(Math.RoundDown(ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku10C"), False) / ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku6C"), False) * 100D, 1))
        End If
      End If

      fhyo53Row("Fhyo5_3Kingaku11C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku11A"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku11B"), False)
      If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku11C"), False) < 0D Then
        fhyo53Row("Fhyo5_3Kingaku11C") = 0D
      End If
      If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku11CWariaiKbn")) Then
        If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku6C"), False) = 0D Then
          If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku11C"), False) = 0D Then
            fhyo53Row("Fhyo5_3Kingaku11CWariai") = 0D
          Else
            fhyo53Row("Fhyo5_3Kingaku11CWariai") = 100D
          End If
        Else
          fhyo53Row("Fhyo5_3Kingaku11CWariai") = RoundFrom0To100(Math.RoundDown(ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku11C"), False) / ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku6C"), False) * 100D, 1))
        End If
      End If

      fhyo53Row("Fhyo5_3Kingaku12C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku12A"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku12B"), False)
      If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku12C"), False) < 0D Then
        fhyo53Row("Fhyo5_3Kingaku12C") = 0D
      End If
      If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku12CWariaiKbn")) Then
        If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku6C"), False) = 0D Then
          If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku12C"), False) = 0D Then
            fhyo53Row("Fhyo5_3Kingaku12CWariai") = 0D
          Else
            fhyo53Row("Fhyo5_3Kingaku12CWariai") = 100D
          End If
        Else
          fhyo53Row("Fhyo5_3Kingaku12CWariai") = RoundFrom0To100(Math.RoundDown(ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku12C"), False) / ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku6C"), False) * 100D, 1))
        End If
      End If

      ' This is the per-type tax on the sales in item 7, at 6.24 per hundred for A and 7.8 per
      ' hundred for B. For example, 7A = 1,000,000 gives 62,400 and 7B = 1,000,000 gives 78,000. A
      ' negative 7A gives a negative 14A, which stays signed here.
      If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku14AKbn")) Then
        fhyo53Row("Fhyo5_3Kingaku14A") = Math.RoundDown(ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku7A"), False) * 6.24D / 100D, 0)
      End If
      If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku14BKbn")) Then
        fhyo53Row("Fhyo5_3Kingaku14B") = Math.RoundDown(ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku7B"), False) * 7.8D / 100D, 0)
      End If
      ' 14C sums the signed A and B taxes and only then floors the result at 0. A negative 14A can
      ' therefore reduce 14C without taking it below 0.
      fhyo53Row("Fhyo5_3Kingaku14C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku14A"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku14B"), False)
      If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku14C"), False) < 0D Then
        fhyo53Row("Fhyo5_3Kingaku14C") = 0D
      End If

      ' Items 15 to 19 apply the same rates to the sales of items 8 to 12 in order, and each C tax
      ' is floored at 0 in the same way as 14C.
      If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku15AKbn")) Then
        fhyo53Row("Fhyo5_3Kingaku15A") = Math.RoundDown(ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku8A"), False) * 6.24D / 100D, 0)
      End If
      If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku15BKbn")) Then
        fhyo53Row("Fhyo5_3Kingaku15B") = Math.RoundDown(ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku8B"), False) * 7.8D / 100D, 0)
      End If
      fhyo53Row("Fhyo5_3Kingaku15C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku15A"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku15B"), False)
      If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku15C"), False) < 0D Then
        fhyo53Row("Fhyo5_3Kingaku15C") = 0D
      End If

      If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku16AKbn")) Then
        fhyo53Row("Fhyo5_3Kingaku16A") = Math.RoundDown(ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku9A"), False) * 6.24D / 100D, 0)
      End If
      If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku16BKbn")) Then
        fhyo53Row("Fhyo5_3Kingaku16B") = Math.RoundDown(ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku9B"), False) * 7.8D / 100D, 0)
      End If
      fhyo53Row("Fhyo5_3Kingaku16C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku16A"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku16B"), False)
      If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku16C"), False) < 0D Then
        fhyo53Row("Fhyo5_3Kingaku16C") = 0D
      End If

      If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku17AKbn")) Then
        fhyo53Row("Fhyo5_3Kingaku17A") = Math.RoundDown(ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku10A"), False) * 6.24D / 100D, 0)
      End If
      If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku17BKbn")) Then
        fhyo53Row("Fhyo5_3Kingaku17B") = Math.RoundDown(ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku10B"), False) * 7.8D / 100D, 0)
      End If
      fhyo53Row("Fhyo5_3Kingaku17C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku17A"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku17B"), False)
      If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku17C"), False) < 0D Then
        fhyo53Row("Fhyo5_3Kingaku17C") = 0D
      End If

      If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku18AKbn")) Then
        fhyo53Row("Fhyo5_3Kingaku18A") = Math.RoundDown(ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku11A"), False) * 6.24D / 100D, 0)
      End If
      If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku18BKbn")) Then
        fhyo53Row("Fhyo5_3Kingaku18B") = Math.RoundDown(ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku11B"), False) * 7.8D / 100D, 0)
      End If
      fhyo53Row("Fhyo5_3Kingaku18C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku18A"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku18B"), False)
      If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku18C"), False) < 0D Then
        fhyo53Row("Fhyo5_3Kingaku18C") = 0D
      End If

      If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku19AKbn")) Then
        fhyo53Row("Fhyo5_3Kingaku19A") = Math.RoundDown(ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku12A"), False) * 6.24D / 100D, 0)
      End If
      If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku19BKbn")) Then
        fhyo53Row("Fhyo5_3Kingaku19B") = Math.RoundDown(ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku12B"), False) * 7.8D / 100D, 0)
      End If
      fhyo53Row("Fhyo5_3Kingaku19C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku19A"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku19B"), False)
      If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku19C"), False) < 0D Then
        fhyo53Row("Fhyo5_3Kingaku19C") = 0D
      End If

      ' Negative per-type taxes are counted as 0 in the A and B totals. Without this, a loss in
      ' one business type would shrink the divisor of the weighted formula at 657.
      fhyo53Row("Fhyo5_3Kingaku13A") = System.Math.Max(0D, ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku14A"), False)) + System.Math.Max(0D, ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku15A"), False)) + System.Math.Max(0D, ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku16A"), False)) + System.Math.Max(0D, ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku17A"), False)) + System.Math.Max(0D, ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku18A"), False)) + System.Math.Max(0D, ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku19A"), False))
      fhyo53Row("Fhyo5_3Kingaku13B") = System.Math.Max(0D, ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku14B"), False)) + System.Math.Max(0D, ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku15B"), False)) + System.Math.Max(0D, ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku16B"), False)) + System.Math.Max(0D, ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku17B"), False)) + System.Math.Max(0D, ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku18B"), False)) + System.Math.Max(0D, ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku19B"), False))
      ' 13C needs no Max, because each of 14C to 19C is already 0 or above at this point. 13A and
      ' 13B instead floor each A or B tax on its own.
      fhyo53Row("Fhyo5_3Kingaku13C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku14C"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku15C"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku16C"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku17C"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku18C"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku19C"), False)
    End If

    ' A business type counts as present when its A or B sales are non-zero. Without the per-type
    ' breakdown those amounts were zeroed, so the count is 0 and every flag stays False.
    Dim hasJigyo1 As Boolean = False
    Dim hasJigyo2 As Boolean = False
    Dim hasJigyo3 As Boolean = False
    Dim hasJigyo4 As Boolean = False
    Dim hasJigyo5 As Boolean = False
    Dim hasJigyo6 As Boolean = False
    ' jigyoCount gates item 21, which needs two or more types, and the calls to
    ' ShiireZeiCalcSub_F53, which need three or more.
    Dim jigyoCount As Integer = 0

    ' A type with 7A = -50,000 and 7B = 0 still counts, because the test is for non-zero rather
    ' than positive.
    If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku7A"), False) <> 0D OrElse ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku7B"), False) <> 0D Then
      hasJigyo1 = True
      jigyoCount += 1
    End If
    If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku8A"), False) <> 0D OrElse ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku8B"), False) <> 0D Then
      hasJigyo2 = True
      jigyoCount += 1
    End If
    If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku9A"), False) <> 0D OrElse ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku9B"), False) <> 0D Then
      hasJigyo3 = True
      jigyoCount += 1
    End If
    If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku10A"), False) <> 0D OrElse ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku10B"), False) <> 0D Then
      hasJigyo4 = True
      jigyoCount += 1
    End If
    If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku11A"), False) <> 0D OrElse ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku11B"), False) <> 0D Then
      hasJigyo5 = True
      jigyoCount += 1
    End If
    If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku12A"), False) <> 0D OrElse ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku12B"), False) <> 0D Then
      hasJigyo6 = True
      jigyoCount += 1
    End If

    ' The checks run from type 6 up to type 1, and each match overwrites the last one. The
    ' lowest-numbered type whose share is 75 or more therefore sets the ratio. For example, shares
    ' of 75.0 for item 9 and 100 for item 11, which a hand-entered share allows, give 0.7 and code
    ' "3". With no share at 75, the ratio is 0 and the code is empty.
    Dim minashiRitsu As Decimal = 0D
    Dim minashiKbn As String = String.Empty
    If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku12CWariai"), False) >= 75D Then
      minashiRitsu = 0.4D
      minashiKbn = "6"
    End If
    If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku11CWariai"), False) >= 75D Then
      minashiRitsu = 0.5D
      minashiKbn = "5"
    End If
    If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku10CWariai"), False) >= 75D Then
      minashiRitsu = 0.6D
      minashiKbn = "4"
    End If
    If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku9CWariai"), False) >= 75D Then
      minashiRitsu = 0.7D
      minashiKbn = "3"
    End If
    If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku8CWariai"), False) >= 75D Then
      minashiRitsu = 0.8D
      minashiKbn = "2"
    End If
    If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku7CWariai"), False) >= 75D Then
      ' Type 1 is tested last, so a share of 75 or more for it always wins, with ratio 0.9 and
      ' code "1".
      minashiRitsu = 0.9D
      minashiKbn = "1"
    End If

    ' The deductions for items 20 and 21 are worked out column by column: A, then B, then C. This
    ' happens only with the per-type breakdown on.
    If ShzNullReplace.NBool(komonsakiRow("JigyobunruiKbn")) Then
      ' Each Try covers only the weighted formula. The deemed-ratio step after it runs whether or
      ' not an overflow was caught.
      Try
        If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku20AKbn")) Then
          ' With 13A at 0 there is nothing to weight, so 20A is set to 0 instead of dividing.
          If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku13A"), False) <> 0D Then
            ' The rate-weighted deduction is 4A × (sum of each type's tax × its ratio, each
            ' product truncated) ÷ 13A, truncated. For example, with 14A = 100,000, 15A = 50,000
            ' and 4A = 120,000: 13A = 150,000, the weighted sum is 90,000 + 40,000 = 130,000,
            ' and 120,000 × 130,000 ÷ 150,000 = 104,000. Negative type taxes count as 0, the
            ' same as in 13A.
            fhyo53Row("Fhyo5_3Kingaku20A") = Math.RoundDown(ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku4A"), False) * ( _
              Math.RoundDown(System.Math.Max(0D, ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku14A"), False)) * 0.9D, 0) + _
              Math.RoundDown(System.Math.Max(0D, ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku15A"), False)) * 0.8D, 0) + _
              Math.RoundDown(System.Math.Max(0D, ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku16A"), False)) * 0.7D, 0) + _
              Math.RoundDown(System.Math.Max(0D, ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku17A"), False)) * 0.6D, 0) + _
              Math.RoundDown(System.Math.Max(0D, ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku18A"), False)) * 0.5D, 0) + _
              Math.RoundDown(System.Math.Max(0D, ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku19A"), False)) * 0.4D, 0)) / ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku13A"), False), 0)
          Else
            fhyo53Row("Fhyo5_3Kingaku20A") = 0D
          End If
        End If
      Catch ex As OverflowException
        ' The product is formed before the division by 13A, so the intermediate value can exceed
        ' the Decimal range. In that case the line is logged and set to 0, and a zero line
        ' cannot win the selection below.
        Logger.Instance.WriteLine(LogLevel.Error, "消費税計算処理(金額20A)でオーバーフローが発生しました。")
        Logger.Instance.WriteLine(LogLevel.Error, ex.ToString())
        fhyo53Row("Fhyo5_3Kingaku20A") = 0D
      End Try
      ' Item 21 applies the deemed ratio to the whole balance, but only with two or more types
      ' present. For example, 4A = 120,000 and ratio 0.9 give 108,000. With a single type, an
      ' unflagged 21A stays at the 0 set above.
      If jigyoCount >= 2 AndAlso Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku21AKbn")) Then
        fhyo53Row("Fhyo5_3Kingaku21A") = Math.RoundDown(ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku4A"), False) * minashiRitsu, 0)
      End If
      ' The further ratio combinations are worked out only with three or more business types and
      ' non-zero totals. ds is reassigned from the call, and the A column is handled before B
      ' and C.
      If jigyoCount >= 3 AndAlso ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku6C"), False) <> 0D AndAlso ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku13A"), False) <> 0D Then
        ' The call receives the column letter and the six presence flags. The steps after it keep
        ' reading through fhyo53Row, not through the returned ds.
        ds = ShiireZeiCalcSub_F53(ds, "A", hasJigyo1, hasJigyo2, hasJigyo3, hasJigyo4, hasJigyo5, hasJigyo6)
      End If

      Try
        ' Column B repeats the A steps with the B amounts and the B hand-entry flags.
        If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku20BKbn")) Then
          If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku13B"), False) <> 0D Then
            fhyo53Row("Fhyo5_3Kingaku20B") = Math.RoundDown(ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku4B"), False) * ( _
              Math.RoundDown(System.Math.Max(0D, ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku14B"), False)) * 0.9D, 0) + _
              Math.RoundDown(System.Math.Max(0D, ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku15B"), False)) * 0.8D, 0) + _
              Math.RoundDown(System.Math.Max(0D, ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku16B"), False)) * 0.7D, 0) + _
              Math.RoundDown(System.Math.Max(0D, ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku17B"), False)) * 0.6D, 0) + _
              Math.RoundDown(System.Math.Max(0D, ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku18B"), False)) * 0.5D, 0) + _
              Math.RoundDown(System.Math.Max(0D, ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku19B"), False)) * 0.4D, 0)) / ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku13B"), False), 0)
          Else
            ' As in column A, a 13B of 0 sets 20B to 0 without dividing.
            fhyo53Row("Fhyo5_3Kingaku20B") = 0D
          End If
        End If
      Catch ex As OverflowException
        Logger.Instance.WriteLine(LogLevel.Error, "消費税計算処理(金額20B)でオーバーフローが発生しました。")
        Logger.Instance.WriteLine(LogLevel.Error, ex.ToString())
        fhyo53Row("Fhyo5_3Kingaku20B") = 0D
      End Try
      If jigyoCount >= 2 AndAlso Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku21BKbn")) Then
        fhyo53Row("Fhyo5_3Kingaku21B") = Math.RoundDown(ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku4B"), False) * minashiRitsu, 0)
      End If
      If jigyoCount >= 3 AndAlso ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku6C"), False) <> 0D AndAlso ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku13B"), False) <> 0D Then
        ds = ShiireZeiCalcSub_F53(ds, "B", hasJigyo1, hasJigyo2, hasJigyo3, hasJigyo4, hasJigyo5, hasJigyo6)
      End If

      ' With calcC, the C column is computed from the C amounts instead of being summed. 20C and
      ' 21C have no hand-entry flag, and the C taxes need no floor here because each is already 0
      ' or above.
      If calcC Then
        Try
          If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku13C"), False) <> 0D Then
            fhyo53Row("Fhyo5_3Kingaku20C") = Math.RoundDown(ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku4C"), False) * ( _
              Math.RoundDown(ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku14C"), False) * 0.9D, 0) + _
              Math.RoundDown(ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku15C"), False) * 0.8D, 0) + _
              Math.RoundDown(ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku16C"), False) * 0.7D, 0) + _
              Math.RoundDown(ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku17C"), False) * 0.6D, 0) + _
              Math.RoundDown(ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku18C"), False) * 0.5D, 0) + _
              Math.RoundDown(ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku19C"), False) * 0.4D, 0)) / ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku13C"), False), 0)
          Else
            ' With 13C at 0 nothing is divided, and 20C is set to 0.
            fhyo53Row("Fhyo5_3Kingaku20C") = 0D
          End If
        Catch ex As OverflowException
          Logger.Instance.WriteLine(LogLevel.Error, "消費税計算処理(金額20C)でオーバーフローが発生しました。")
          Logger.Instance.WriteLine(LogLevel.Error, ex.ToString())
          ' An overflow in 20C is logged and leaves 20C at 0. 21C and the sub-calculation still
          ' run afterwards.
          fhyo53Row("Fhyo5_3Kingaku20C") = 0D
        End Try
        If jigyoCount >= 2 Then
          ' 21C uses the clamped 4C, so it can differ from 21A + 21B. With raw balances of -100
          ' and 500, 4C = 400 and ratio 0.9 give 360, while 21A + 21B = 0 + 450.
          fhyo53Row("Fhyo5_3Kingaku21C") = Math.RoundDown(ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku4C"), False) * minashiRitsu, 0)
        End If
        If jigyoCount >= 3 AndAlso ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku6C"), False) <> 0D AndAlso ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku13C"), False) <> 0D Then
          ' Only with calcC is the sub-calculation given column C. Without calcC, items 22C to 36C
          ' are the A + B sums in the other branch.
          ds = ShiireZeiCalcSub_F53(ds, "C", hasJigyo1, hasJigyo2, hasJigyo3, hasJigyo4, hasJigyo5, hasJigyo6)
        End If
      Else
        ' Without calcC, every C amount from 20 to 36 is the plain sum of A and B, including any
        ' values entered by hand in A or B.
        fhyo53Row("Fhyo5_3Kingaku20C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku20A"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku20B"), False)
        fhyo53Row("Fhyo5_3Kingaku21C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku21A"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku21B"), False)
        fhyo53Row("Fhyo5_3Kingaku22C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku22A"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku22B"), False)
        fhyo53Row("Fhyo5_3Kingaku23C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku23A"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku23B"), False)
        fhyo53Row("Fhyo5_3Kingaku24C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku24A"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku24B"), False)
        fhyo53Row("Fhyo5_3Kingaku25C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku25A"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku25B"), False)
        fhyo53Row("Fhyo5_3Kingaku26C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku26A"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku26B"), False)
        fhyo53Row("Fhyo5_3Kingaku27C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku27A"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku27B"), False)
        fhyo53Row("Fhyo5_3Kingaku28C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku28A"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku28B"), False)
        fhyo53Row("Fhyo5_3Kingaku29C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku29A"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku29B"), False)
        fhyo53Row("Fhyo5_3Kingaku30C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku30A"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku30B"), False)
        fhyo53Row("Fhyo5_3Kingaku31C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku31A"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku31B"), False)
        fhyo53Row("Fhyo5_3Kingaku32C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku32A"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku32B"), False)
        fhyo53Row("Fhyo5_3Kingaku33C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku33A"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku33B"), False)
        fhyo53Row("Fhyo5_3Kingaku34C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku34A"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku34B"), False)
        fhyo53Row("Fhyo5_3Kingaku35C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku35A"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku35B"), False)
        fhyo53Row("Fhyo5_3Kingaku36C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku36A"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku36B"), False)
      End If

      ' The type code, "1" to "6", is recorded only when 21A or 21B came out positive. 21C is
      ' not looked at, and with ratio 0 nothing is recorded.
      If jigyoCount >= 2 Then
        If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku21A"), False) > 0D OrElse ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku21B"), False) > 0D Then
          fhyo53Row("Fhyo5_3Kingaku21CMinashi") = minashiKbn
        End If
      End If
    End If

    ' Unless the method was fixed by hand, the C amounts of items 20 to 36 are compared in order,
    ' and the largest one above 0 wins. Only the C column takes part in this choice.
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Keisanshiki37CKbn")) Then
      Dim maxKingaku As Decimal = 0D
      If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku20C"), False) > maxKingaku Then
        ' The first positive candidate sets the code, and later ones replace it only when strictly
        ' larger. For example, 20C = 104,000 and 21C = 22C = 108,000 give "21", because a tie
        ' keeps the earlier item.
        fhyo53Row("Fhyo5_3Keisanshiki37C") = "20"
        maxKingaku = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku20C"), False)
      End If
      If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku21C"), False) > maxKingaku Then
        fhyo53Row("Fhyo5_3Keisanshiki37C") = "21"
        maxKingaku = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku21C"), False)
      End If
      If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku22C"), False) > maxKingaku Then
        fhyo53Row("Fhyo5_3Keisanshiki37C") = "22"
        maxKingaku = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku22C"), False)
      End If
      If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku23C"), False) > maxKingaku Then
        fhyo53Row("Fhyo5_3Keisanshiki37C") = "23"
        maxKingaku = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku23C"), False)
      End If
      If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku24C"), False) > maxKingaku Then
        fhyo53Row("Fhyo5_3Keisanshiki37C") = "24"
        maxKingaku = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku24C"), False)
      End If
      If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku25C"), False) > maxKingaku Then
        fhyo53Row("Fhyo5_3Keisanshiki37C") = "25"
        maxKingaku = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku25C"), False)
      End If
      If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku26C"), False) > maxKingaku Then
        fhyo53Row("Fhyo5_3Keisanshiki37C") = "26"
        maxKingaku = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku26C"), False)
      End If
      If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku27C"), False) > maxKingaku Then
        fhyo53Row("Fhyo5_3Keisanshiki37C") = "27"
        maxKingaku = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku27C"), False)
      End If
      If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku28C"), False) > maxKingaku Then
        fhyo53Row("Fhyo5_3Keisanshiki37C") = "28"
        maxKingaku = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku28C"), False)
      End If
      If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku29C"), False) > maxKingaku Then
        fhyo53Row("Fhyo5_3Keisanshiki37C") = "29"
        maxKingaku = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku29C"), False)
      End If
      If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku30C"), False) > maxKingaku Then
        fhyo53Row("Fhyo5_3Keisanshiki37C") = "30"
        maxKingaku = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku30C"), False)
      End If
      If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku31C"), False) > maxKingaku Then
        fhyo53Row("Fhyo5_3Keisanshiki37C") = "31"
        maxKingaku = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku31C"), False)
      End If
      If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku32C"), False) > maxKingaku Then
        fhyo53Row("Fhyo5_3Keisanshiki37C") = "32"
        maxKingaku = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku32C"), False)
      End If
      If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku33C"), False) > maxKingaku Then
        fhyo53Row("Fhyo5_3Keisanshiki37C") = "33"
        maxKingaku = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku33C"), False)
      End If
      If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku34C"), False) > maxKingaku Then
        fhyo53Row("Fhyo5_3Keisanshiki37C") = "34"
        maxKingaku = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku34C"), False)
      End If
      If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku35C"), False) > maxKingaku Then
        fhyo53Row("Fhyo5_3Keisanshiki37C") = "35"
        maxKingaku = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku35C"), False)
      End If
      If ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku36C"), False) > maxKingaku Then
        fhyo53Row("Fhyo5_3Keisanshiki37C") = "36"
        maxKingaku = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku36C"), False)
      End If
      ' Also covers the case where every candidate is negative.
      If maxKingaku = 0D Then
        fhyo53Row("Fhyo5_3Keisanshiki37C") = "20"
      End If
    End If

    ' 37A and 37B take the A and B amounts of the line chosen on the C column. A code outside
    ' "20" to "36" matches no case and leaves the value zeroed at 301.
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku37AKbn")) Then
      ' A hand-entered method code drives this copy as well, so 37A follows whichever item the
      ' code names, even when another item is larger.
      Select Case ShzNullReplace.NStr(fhyo53Row("Fhyo5_3Keisanshiki37C"), False)
        Case "20"
          fhyo53Row("Fhyo5_3Kingaku37A") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku20A"), False)
        Case "21"
          fhyo53Row("Fhyo5_3Kingaku37A") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku21A"), False)
        Case "22"
          fhyo53Row("Fhyo5_3Kingaku37A") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku22A"), False)
        Case "23"
          fhyo53Row("Fhyo5_3Kingaku37A") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku23A"), False)
        Case "24"
          fhyo53Row("Fhyo5_3Kingaku37A") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku24A"), False)
        Case "25"
          fhyo53Row("Fhyo5_3Kingaku37A") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku25A"), False)
        Case "26"
          fhyo53Row("Fhyo5_3Kingaku37A") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku26A"), False)
        Case "27"
          fhyo53Row("Fhyo5_3Kingaku37A") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku27A"), False)
        Case "28"
          fhyo53Row("Fhyo5_3Kingaku37A") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku28A"), False)
        Case "29"
          fhyo53Row("Fhyo5_3Kingaku37A") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku29A"), False)
        Case "30"
          fhyo53Row("Fhyo5_3Kingaku37A") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku30A"), False)
        Case "31"
          fhyo53Row("Fhyo5_3Kingaku37A") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku31A"), False)
        Case "32"
          fhyo53Row("Fhyo5_3Kingaku37A") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku32A"), False)
        Case "33"
          fhyo53Row("Fhyo5_3Kingaku37A") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku33A"), False)
        Case "34"
          fhyo53Row("Fhyo5_3Kingaku37A") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku34A"), False)
        Case "35"
          fhyo53Row("Fhyo5_3Kingaku37A") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku35A"), False)
        Case "36"
          fhyo53Row("Fhyo5_3Kingaku37A") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku36A"), False)
      End Select
    End If

    ' 37B follows the same code with the B amounts, and a flagged 37B is kept as entered.
    If Not ShzNullReplace.NBool(fhyo53Row("Fhyo5_3Kingaku37BKbn")) Then
      Select Case ShzNullReplace.NStr(fhyo53Row("Fhyo5_3Keisanshiki37C"), False)
        Case "20"
          fhyo53Row("Fhyo5_3Kingaku37B") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku20B"), False)
        Case "21"
          fhyo53Row("Fhyo5_3Kingaku37B") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku21B"), False)
        Case "22"
          fhyo53Row("Fhyo5_3Kingaku37B") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku22B"), False)
        Case "23"
          fhyo53Row("Fhyo5_3Kingaku37B") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku23B"), False)
        Case "24"
          fhyo53Row("Fhyo5_3Kingaku37B") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku24B"), False)
        Case "25"
          fhyo53Row("Fhyo5_3Kingaku37B") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku25B"), False)
        Case "26"
          fhyo53Row("Fhyo5_3Kingaku37B") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku26B"), False)
        Case "27"
          fhyo53Row("Fhyo5_3Kingaku37B") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku27B"), False)
        Case "28"
          fhyo53Row("Fhyo5_3Kingaku37B") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku28B"), False)
        Case "29"
          fhyo53Row("Fhyo5_3Kingaku37B") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku29B"), False)
        Case "30"
          fhyo53Row("Fhyo5_3Kingaku37B") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku30B"), False)
        Case "31"
          fhyo53Row("Fhyo5_3Kingaku37B") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku31B"), False)
        Case "32"
          fhyo53Row("Fhyo5_3Kingaku37B") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku32B"), False)
        Case "33"
          fhyo53Row("Fhyo5_3Kingaku37B") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku33B"), False)
        Case "34"
          fhyo53Row("Fhyo5_3Kingaku37B") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku34B"), False)
        Case "35"
          fhyo53Row("Fhyo5_3Kingaku37B") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku35B"), False)
        Case "36"
          fhyo53Row("Fhyo5_3Kingaku37B") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku36B"), False)
      End Select
    End If

    ' 37C has no flag. With calcC it copies the C amount of the chosen item; otherwise it is 37A +
    ' 37B, so a hand-entered 37A or 37B also feeds 37C.
    If calcC Then
      Select Case ShzNullReplace.NStr(fhyo53Row("Fhyo5_3Keisanshiki37C"), False)
        Case "20"
          fhyo53Row("Fhyo5_3Kingaku37C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku20C"), False)
        Case "21"
          fhyo53Row("Fhyo5_3Kingaku37C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku21C"), False)
        Case "22"
          fhyo53Row("Fhyo5_3Kingaku37C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku22C"), False)
        Case "23"
          fhyo53Row("Fhyo5_3Kingaku37C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku23C"), False)
        Case "24"
          fhyo53Row("Fhyo5_3Kingaku37C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku24C"), False)
        Case "25"
          fhyo53Row("Fhyo5_3Kingaku37C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku25C"), False)
        Case "26"
          fhyo53Row("Fhyo5_3Kingaku37C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku26C"), False)
        Case "27"
          fhyo53Row("Fhyo5_3Kingaku37C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku27C"), False)
        Case "28"
          fhyo53Row("Fhyo5_3Kingaku37C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku28C"), False)
        Case "29"
          fhyo53Row("Fhyo5_3Kingaku37C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku29C"), False)
        Case "30"
          fhyo53Row("Fhyo5_3Kingaku37C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku30C"), False)
        Case "31"
          fhyo53Row("Fhyo5_3Kingaku37C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku31C"), False)
        Case "32"
          fhyo53Row("Fhyo5_3Kingaku37C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku32C"), False)
        Case "33"
          fhyo53Row("Fhyo5_3Kingaku37C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku33C"), False)
        Case "34"
          fhyo53Row("Fhyo5_3Kingaku37C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku34C"), False)
        Case "35"
          fhyo53Row("Fhyo5_3Kingaku37C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku35C"), False)
        Case "36"
          fhyo53Row("Fhyo5_3Kingaku37C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku36C"), False)
      End Select
    Else
      fhyo53Row("Fhyo5_3Kingaku37C") = ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku37A"), False) + ShzNullReplace.NDec(fhyo53Row("Fhyo5_3Kingaku37B"), False)
    End If

    ' The special-rule flags go into the return row of whichever table matches the form code. That
    ' table must exist with a row.
    Dim shinkokushoRow As DataRow
    ' The raw field is compared with the string "6", so only a String value "6" selects
    ' T_ShzVR051ShinkokushoKani. Any other value, DBNull included, uses
    ' T_Shz10PerShinkokushoKani.
    If shzBaseRow("ShinkokushoYoshikiKbn").Equals("6") Then
      shinkokushoRow = ds.Tables("T_ShzVR051ShinkokushoKani").Rows(0)
    Else
      shinkokushoRow = ds.Tables("T_Shz10PerShinkokushoKani").Rows(0)
    End If

    ' The two flags are always written as a pair with opposite values. No method code, or code
    ' "20", marks the special rule as not applied. Any other code, whether chosen or entered by
    ' hand, marks it as applied.
    If IsNothing(fhyo53Row("Fhyo5_3Keisanshiki37C")) _
      OrElse IsDBNull(fhyo53Row("Fhyo5_3Keisanshiki37C")) _
      OrElse ShzNullReplace.NStr(fhyo53Row("Fhyo5_3Keisanshiki37C"), False).Equals("20") Then
      shinkokushoRow("TokureitekiyoYuko") = False
      shinkokushoRow("TokureitekiyoMuko") = True
    Else
      shinkokushoRow("TokureitekiyoYuko") = True
      shinkokushoRow("TokureitekiyoMuko") = False
    End If

    ' Once the local reference is cleared, any later use of it fails with NullReferenceException
    ' instead of writing through the old reference.
    fhyo53Row = Nothing

    ' After DatasetLimitCheck, amounts in both schedules stay within ±99,999,999,999,999.
    ' Because ds is reassigned, the row is read again from the returned set afterwards.
    ds = DatasetLimitCheck(ds, "T_ShzVR030Fhyo5_3Kani", 99999999999999D, -99999999999999D)
    ' Schedule 4-3 gets the same bounds, because its item 1 amounts were written earlier in this
    ' method.
    ds = DatasetLimitCheck(ds, "T_ShzVR030Fhyo4_3Kani", 99999999999999D, -99999999999999D)

    ' Only the six shares get this narrower bound, and it is applied after the set-wide check on
    ' amounts.
    Dim limitRow As DataRow = ds.Tables("T_ShzVR030Fhyo5_3Kani").Rows(0)
    ' Shares are limited to ±999.9.
    limitRow("Fhyo5_3Kingaku7CWariai") = LimitCheck(limitRow("Fhyo5_3Kingaku7CWariai"), 999.9D, -999.9D)
    limitRow("Fhyo5_3Kingaku8CWariai") = LimitCheck(limitRow("Fhyo5_3Kingaku8CWariai"), 999.9D, -999.9D)
    limitRow("Fhyo5_3Kingaku9CWariai") = LimitCheck(limitRow("Fhyo5_3Kingaku9CWariai"), 999.9D, -999.9D)
    limitRow("Fhyo5_3Kingaku10CWariai") = LimitCheck(limitRow("Fhyo5_3Kingaku10CWariai"), 999.9D, -999.9D)
    limitRow("Fhyo5_3Kingaku11CWariai") = LimitCheck(limitRow("Fhyo5_3Kingaku11CWariai"), 999.9D, -999.9D)
    limitRow("Fhyo5_3Kingaku12CWariai") = LimitCheck(limitRow("Fhyo5_3Kingaku12CWariai"), 999.9D, -999.9D)
    limitRow = Nothing

    ' Callers should take the returned set rather than keep the one they passed in, because
    ' ShiireZeiCalcSub_F53 and DatasetLimitCheck both reassign ds here.
    Return ds
  End Function

#End Region

End Class
