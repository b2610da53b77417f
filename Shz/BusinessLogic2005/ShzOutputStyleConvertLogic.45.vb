' Copies one row of figures between two typed tables held in the shared dataset dataResultDs, in
' either direction, by handing CopyRowData a dictionary of column names. Each method reads the
' first row of its source table and builds a new detached row in the target table. It fills that
' row through CopyRowData, swaps it in for the target's first row and accepts changes. The two
' mappings mirror each other: 4-1 columns D, E and F pair with 4-3 columns A, B and C, and the
' items are renumbered from item 11 onward. Both methods need the source table to hold at least
' one row.
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic

Partial Public Class ShzOutputStyleConvertLogic
    Inherits BusinessLogicBase

#Region " • Private フィールド "

#End Region

#Region "●経過措置対象用（附則第51条の2）"
    ''' <summary>
    ''' 10%第4-1表を第4-3表(経過措置対象用)にコピー
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <remarks></remarks>
    Private Sub SetVR030Fhyo4_3KaniDataFrom10PerFhyo4_1Kani(ByVal userContext As UserContextData)
        ' Indexing (0) takes the first source row; if the 10% 4-1 table is empty, this throws
        ' before the target table is touched.
        Dim row10PerFhyo4_1Kani As DataRow = dataResultDs.Shz10PerFhyo4_1Kani.T_Shz10PerFhyo4_1Kani(0)

        With dataResultDs.ShzVR030Fhyo4_3Kani.T_ShzVR030Fhyo4_3Kani
            ' The new row stays detached while it is filled, so it joins the target table only
            ' once it is fully populated.
            Dim row As ShzVR030Fhyo4_3KaniData.T_ShzVR030Fhyo4_3KaniRow = .NewT_ShzVR030Fhyo4_3KaniRow()

            ' Keys name columns of the new 4-3 row and values name the source columns to read them
            ' from; each Kbn entry sits beside its amount so the pair is copied together.
            Dim arguMentedTable As New Dictionary(Of String, String)
            '10%第4-3表(経過措置対象用)
            arguMentedTable.Add("JimushoID", "JimushoID")
            arguMentedTable.Add("NaibuID", "NaibuID")
            arguMentedTable.Add("Fhyo4_3Kingaku1A", "Fhyo4_1Kingaku1D")
            arguMentedTable.Add("Fhyo4_3Kingaku1AKbn", "Fhyo4_1Kingaku1DKbn")
            arguMentedTable.Add("Fhyo4_3Kingaku1B", "Fhyo4_1Kingaku1E")
            arguMentedTable.Add("Fhyo4_3Kingaku1BKbn", "Fhyo4_1Kingaku1EKbn")
            arguMentedTable.Add("Fhyo4_3Kingaku1C", "Fhyo4_1Kingaku1F")
            arguMentedTable.Add("Fhyo4_3Kingaku1_1A", "Fhyo4_1Kingaku1_1D")
            arguMentedTable.Add("Fhyo4_3Kingaku1_1AKbn", "Fhyo4_1Kingaku1_1DKbn")
            arguMentedTable.Add("Fhyo4_3Kingaku1_1B", "Fhyo4_1Kingaku1_1E")
            arguMentedTable.Add("Fhyo4_3Kingaku1_1BKbn", "Fhyo4_1Kingaku1_1EKbn")
            arguMentedTable.Add("Fhyo4_3Kingaku1_1C", "Fhyo4_1Kingaku1_1F")
            arguMentedTable.Add("Fhyo4_3Kingaku2A", "Fhyo4_1Kingaku2D")
            arguMentedTable.Add("Fhyo4_3Kingaku2B", "Fhyo4_1Kingaku2E")
            arguMentedTable.Add("Fhyo4_3Kingaku2C", "Fhyo4_1Kingaku2F")
            arguMentedTable.Add("Fhyo4_3Kingaku3A", "Fhyo4_1Kingaku3D")
            arguMentedTable.Add("Fhyo4_3Kingaku3B", "Fhyo4_1Kingaku3E")
            arguMentedTable.Add("Fhyo4_3Kingaku3C", "Fhyo4_1Kingaku3F")
            arguMentedTable.Add("Fhyo4_3Kingaku4A", "Fhyo4_1Kingaku4D")
            arguMentedTable.Add("Fhyo4_3Kingaku4AKbn", "Fhyo4_1Kingaku4DKbn")
            arguMentedTable.Add("Fhyo4_3Kingaku4B", "Fhyo4_1Kingaku4E")
            arguMentedTable.Add("Fhyo4_3Kingaku4BKbn", "Fhyo4_1Kingaku4EKbn")
            arguMentedTable.Add("Fhyo4_3Kingaku4C", "Fhyo4_1Kingaku4F")
            arguMentedTable.Add("Fhyo4_3Kingaku5A", "Fhyo4_1Kingaku5D")
            arguMentedTable.Add("Fhyo4_3Kingaku5AKbn", "Fhyo4_1Kingaku5DKbn")
            arguMentedTable.Add("Fhyo4_3Kingaku5B", "Fhyo4_1Kingaku5E")
            arguMentedTable.Add("Fhyo4_3Kingaku5BKbn", "Fhyo4_1Kingaku5EKbn")
            arguMentedTable.Add("Fhyo4_3Kingaku5C", "Fhyo4_1Kingaku5F")
            arguMentedTable.Add("Fhyo4_3Kingaku6A", "Fhyo4_1Kingaku6D")
            arguMentedTable.Add("Fhyo4_3Kingaku6B", "Fhyo4_1Kingaku6E")
            arguMentedTable.Add("Fhyo4_3Kingaku6C", "Fhyo4_1Kingaku6F")
            arguMentedTable.Add("Fhyo4_3Kingaku7A", "Fhyo4_1Kingaku7D")
            arguMentedTable.Add("Fhyo4_3Kingaku7B", "Fhyo4_1Kingaku7E")
            arguMentedTable.Add("Fhyo4_3Kingaku7C", "Fhyo4_1Kingaku7F")
            ' Items 8 and 9 carry only the C column; the 4-1 D and E columns for these items have
            ' no place in the 4-3 row.
            arguMentedTable.Add("Fhyo4_3Kingaku8C", "Fhyo4_1Kingaku8F")
            arguMentedTable.Add("Fhyo4_3Kingaku9C", "Fhyo4_1Kingaku9F")
            ' From here the items are renumbered: 4-1 items 11 and 12 fill 4-3 items 10 and 11,
            ' and items 14 and 15 fill 12 and 13. 4-1 items 10, 13 and 16 are therefore not
            ' carried over. For example, a value in Fhyo4_1Kingaku11E ends up in
            ' Fhyo4_3Kingaku10C.
            arguMentedTable.Add("Fhyo4_3Kingaku10C", "Fhyo4_1Kingaku11E")
            arguMentedTable.Add("Fhyo4_3Kingaku10CKbn", "Fhyo4_1Kingaku11EKbn")
            arguMentedTable.Add("Fhyo4_3Kingaku11C", "Fhyo4_1Kingaku12E")
            arguMentedTable.Add("Fhyo4_3Kingaku11CKbn", "Fhyo4_1Kingaku12EKbn")
            arguMentedTable.Add("Fhyo4_3Kingaku12C", "Fhyo4_1Kingaku14F")
            arguMentedTable.Add("Fhyo4_3Kingaku13C", "Fhyo4_1Kingaku15F")

            ' The target row goes first and the source row second, together with the user ID; the
            ' dictionary alone decides which columns are paired.
            Me.CopyRowData(row, row10PerFhyo4_1Kani, arguMentedTable, userContext.User.UserID)

            ' Only the first existing row is removed and the copy is appended. A table that held
            ' one row ends up holding just the copy, while any further rows stay and now precede
            ' it.
            If 0 < .Rows.Count Then .Rows.RemoveAt(0)
            .AddT_ShzVR030Fhyo4_3KaniRow(row)
            ' AcceptChanges marks the added row Unchanged, so later change tracking does not
            ' report the replacement as an insert.
            .AcceptChanges()
        End With
    End Sub
#End Region

#Region "　●表データコピー　"

    ''' <summary>
    ''' 第4-3表(経過措置対象用)を10％第4-1表にコピー
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <remarks></remarks>
    Private Sub Set10PerFhyo4_1KaniDataFromVR030Fhyo4_3Kani(ByVal userContext As UserContextData)
        ' Despite the variable name, the source here is the first row of the 4-3 table; an empty
        ' 4-3 table makes this indexing throw.
        Dim row10PerFhyo4_1Kani As DataRow = dataResultDs.ShzVR030Fhyo4_3Kani.T_ShzVR030Fhyo4_3Kani(0)

        With dataResultDs.Shz10PerFhyo4_1Kani.T_Shz10PerFhyo4_1Kani
            Dim row As Shz10PerFhyo4_1KaniData.T_Shz10PerFhyo4_1KaniRow = .NewT_Shz10PerFhyo4_1KaniRow()

            ' Every key is a 10% 4-1 column. The mapping reverses the forward copy above and also
            ' lists the 4-1 columns that have no 4-3 counterpart.
            Dim arguMentedTable As New Dictionary(Of String, String)
            '10%第4-1表
            arguMentedTable.Add("JimushoID", "JimushoID")
            arguMentedTable.Add("NaibuID", "NaibuID")
            ' X columns, and other 4-1 columns with no 4-3 source, are listed with String.Empty as
            ' their source name; what they receive is decided inside CopyRowData.
            arguMentedTable.Add("Fhyo4_1Kingaku1X", String.Empty)
            arguMentedTable.Add("Fhyo4_1Kingaku1D", "Fhyo4_3Kingaku1A")
            arguMentedTable.Add("Fhyo4_1Kingaku1DKbn", "Fhyo4_3Kingaku1AKbn")
            arguMentedTable.Add("Fhyo4_1Kingaku1E", "Fhyo4_3Kingaku1B")
            arguMentedTable.Add("Fhyo4_1Kingaku1EKbn", "Fhyo4_3Kingaku1BKbn")
            arguMentedTable.Add("Fhyo4_1Kingaku1F", "Fhyo4_3Kingaku1C")
            arguMentedTable.Add("Fhyo4_1Kingaku1_1X", String.Empty)
            arguMentedTable.Add("Fhyo4_1Kingaku1_1D", "Fhyo4_3Kingaku1_1A")
            arguMentedTable.Add("Fhyo4_1Kingaku1_1DKbn", "Fhyo4_3Kingaku1_1AKbn")
            arguMentedTable.Add("Fhyo4_1Kingaku1_1E", "Fhyo4_3Kingaku1_1B")
            arguMentedTable.Add("Fhyo4_1Kingaku1_1EKbn", "Fhyo4_3Kingaku1_1BKbn")
            arguMentedTable.Add("Fhyo4_1Kingaku1_1F", "Fhyo4_3Kingaku1_1C")
            arguMentedTable.Add("Fhyo4_1Kingaku2X", String.Empty)
            arguMentedTable.Add("Fhyo4_1Kingaku2D", "Fhyo4_3Kingaku2A")
            arguMentedTable.Add("Fhyo4_1Kingaku2E", "Fhyo4_3Kingaku2B")
            arguMentedTable.Add("Fhyo4_1Kingaku2F", "Fhyo4_3Kingaku2C")
            arguMentedTable.Add("Fhyo4_1Kingaku3X", String.Empty)
            arguMentedTable.Add("Fhyo4_1Kingaku3D", "Fhyo4_3Kingaku3A")
            arguMentedTable.Add("Fhyo4_1Kingaku3E", "Fhyo4_3Kingaku3B")
            arguMentedTable.Add("Fhyo4_1Kingaku3F", "Fhyo4_3Kingaku3C")
            arguMentedTable.Add("Fhyo4_1Kingaku4X", String.Empty)
            arguMentedTable.Add("Fhyo4_1Kingaku4D", "Fhyo4_3Kingaku4A")
            arguMentedTable.Add("Fhyo4_1Kingaku4DKbn", "Fhyo4_3Kingaku4AKbn")
            arguMentedTable.Add("Fhyo4_1Kingaku4E", "Fhyo4_3Kingaku4B")
            arguMentedTable.Add("Fhyo4_1Kingaku4EKbn", "Fhyo4_3Kingaku4BKbn")
            arguMentedTable.Add("Fhyo4_1Kingaku4F", "Fhyo4_3Kingaku4C")
            arguMentedTable.Add("Fhyo4_1Kingaku5X", String.Empty)
            arguMentedTable.Add("Fhyo4_1Kingaku5D", "Fhyo4_3Kingaku5A")
            arguMentedTable.Add("Fhyo4_1Kingaku5DKbn", "Fhyo4_3Kingaku5AKbn")
            arguMentedTable.Add("Fhyo4_1Kingaku5E", "Fhyo4_3Kingaku5B")
            arguMentedTable.Add("Fhyo4_1Kingaku5EKbn", "Fhyo4_3Kingaku5BKbn")
            arguMentedTable.Add("Fhyo4_1Kingaku5F", "Fhyo4_3Kingaku5C")
            arguMentedTable.Add("Fhyo4_1Kingaku6X", String.Empty)
            arguMentedTable.Add("Fhyo4_1Kingaku6D", "Fhyo4_3Kingaku6A")
            arguMentedTable.Add("Fhyo4_1Kingaku6E", "Fhyo4_3Kingaku6B")
            arguMentedTable.Add("Fhyo4_1Kingaku6F", "Fhyo4_3Kingaku6C")
            arguMentedTable.Add("Fhyo4_1Kingaku7X", String.Empty)
            arguMentedTable.Add("Fhyo4_1Kingaku7D", "Fhyo4_3Kingaku7A")
            arguMentedTable.Add("Fhyo4_1Kingaku7E", "Fhyo4_3Kingaku7B")
            arguMentedTable.Add("Fhyo4_1Kingaku7F", "Fhyo4_3Kingaku7C")
            arguMentedTable.Add("Fhyo4_1Kingaku8X", String.Empty)
            arguMentedTable.Add("Fhyo4_1Kingaku8D", String.Empty)
            arguMentedTable.Add("Fhyo4_1Kingaku8E", String.Empty)
            arguMentedTable.Add("Fhyo4_1Kingaku8F", "Fhyo4_3Kingaku8C")
            arguMentedTable.Add("Fhyo4_1Kingaku9X", String.Empty)
            arguMentedTable.Add("Fhyo4_1Kingaku9D", String.Empty)
            arguMentedTable.Add("Fhyo4_1Kingaku9E", String.Empty)
            arguMentedTable.Add("Fhyo4_1Kingaku9F", "Fhyo4_3Kingaku9C")
            ' Items 10, 13 and 16 get no source, matching their omission in the forward copy.
            arguMentedTable.Add("Fhyo4_1Kingaku10F", String.Empty)
            arguMentedTable.Add("Fhyo4_1Kingaku11X", String.Empty)
            ' 4-3 items 10 and 11 go back to 4-1 items 11 and 12, undoing the renumbering of the
            ' forward copy.
            arguMentedTable.Add("Fhyo4_1Kingaku11E", "Fhyo4_3Kingaku10C")
            arguMentedTable.Add("Fhyo4_1Kingaku11EKbn", "Fhyo4_3Kingaku10CKbn")
            arguMentedTable.Add("Fhyo4_1Kingaku11F", String.Empty)
            arguMentedTable.Add("Fhyo4_1Kingaku12X", String.Empty)
            arguMentedTable.Add("Fhyo4_1Kingaku12E", "Fhyo4_3Kingaku11C")
            arguMentedTable.Add("Fhyo4_1Kingaku12EKbn", "Fhyo4_3Kingaku11CKbn")
            arguMentedTable.Add("Fhyo4_1Kingaku12F", String.Empty)
            arguMentedTable.Add("Fhyo4_1Kingaku13X", String.Empty)
            arguMentedTable.Add("Fhyo4_1Kingaku13E", String.Empty)
            arguMentedTable.Add("Fhyo4_1Kingaku13F", String.Empty)
            arguMentedTable.Add("Fhyo4_1Kingaku14X", String.Empty)
            arguMentedTable.Add("Fhyo4_1Kingaku14E", String.Empty)
            ' 4-3 items 12 and 13 return to the F column of 4-1 items 14 and 15.
            arguMentedTable.Add("Fhyo4_1Kingaku14F", "Fhyo4_3Kingaku12C")
            arguMentedTable.Add("Fhyo4_1Kingaku15X", String.Empty)
            arguMentedTable.Add("Fhyo4_1Kingaku15E", String.Empty)
            arguMentedTable.Add("Fhyo4_1Kingaku15F", "Fhyo4_3Kingaku13C")
            arguMentedTable.Add("Fhyo4_1Kingaku16F", String.Empty)

            ' Same argument order as the forward copy: the new 4-1 row as target, then the 4-3
            ' source row.
            Me.CopyRowData(row, row10PerFhyo4_1Kani, arguMentedTable, userContext.User.UserID)

            ' Replaces only the first 4-1 row; as in the forward copy, any extra rows remain ahead
            ' of the appended copy.
            If 0 < .Rows.Count Then .Rows.RemoveAt(0)
            .AddT_Shz10PerFhyo4_1KaniRow(row)
            ' Committing here leaves the new row Unchanged rather than Added.
            .AcceptChanges()
        End With
    End Sub

#End Region

End Class
